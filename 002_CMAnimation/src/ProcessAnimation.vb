' Provides a component that shows an animation dialog on a background thread while the caller
' keeps working. The constructor builds eight shared preset AnimationData sets from numbered
' resource images, and the Style property points _AnimationData at one of them. Show hands a set
' to the BackgroundWorker, whose DoWork creates an AnimationForm, relays the set's CancelClicked
' and pumps messages until the _Cancel flag is set; RunWorkerCompleted then reports the dialog
' hidden. Cancel, UpdateHeader and UpdateMessage reach the open form through _MyAnimationForm.
' That field is Nothing outside a running dialog, so these calls do nothing before Show or after
' the dialog ends.
Imports System.ComponentModel

Partial Public Class ProcessAnimation
    Inherits System.ComponentModel.Component
    ''' <summary>
    ''' Show() passes this field as it stands. Only the Style setter fills it, and New assigns the
    ''' starting Style, so it starts as the Transfer set.
    ''' </summary>
    Private _AnimationData As AnimationData = Nothing
    Private _Style As AnimationStyles = AnimationStyles.TransferToServer
    Private _AnimationVisible As Boolean
    ''' <summary>
    ''' The presets are shared by all instances yet reassigned by every constructor call, so
    ''' creating a second ProcessAnimation replaces all eight sets. An earlier instance's
    ''' _AnimationData keeps the set it was given until its Style is set again.
    ''' </summary>
    Public Shared TransferAnimation As AnimationData
    Public Shared SearchComputerAnimation As AnimationData
    Public Shared DeleteFileAnimation As AnimationData
    Public Shared PleaseWaitAnimation As AnimationData
    Public Shared GrantDatabaseAccessAnimation As AnimationData
    Public Shared CreateDatabaseAnimation As AnimationData
    Public Shared SpinningGlobeAnimation As AnimationData
    Public Shared SyncDatabaseAnimation As AnimationData

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' MyClass.New runs this class's parameterless constructor, which builds the worker and the
        ' presets. The container then owns the component and disposes it together with the
        ' container.
        MyClass.New()
        If container IsNot Nothing Then container.Add(Me)
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

    Public Sub New()
        InitializeComponent()
        ' Created here rather than in InitializeComponent. Assigning the WithEvents field attaches
        ' the Handles clauses for DoWork and RunWorkerCompleted to this worker.
        BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        BackgroundWorker1.WorkerReportsProgress = False
        BackgroundWorker1.WorkerSupportsCancellation = True

        ' The presets differ only in texts, dialog size, speed, pause interval, header position
        ' and the prefix and count of their frame resources.
        TransferAnimation = New AnimationData("Transfer")
        With TransferAnimation
            .Header = "Transferring data"
            .Message = String.Empty
            .DialogSize = New Size(230, 100)
            .AnimationPosition = PositionConstants.MiddleCenter
            .HeaderPosition = PositionConstants.UpperCenter
            .MessagePosition = PositionConstants.LowerCenter
            .AllowCancel = False
            .Speed = 100
            .LastAnimationPauseInterval = 1000
            With .Images
                ' Frames are keyed 1 to 11 and loaded from resources named T1 to T11. Each loop's
                ' upper bound must match the resources present, because ResourceManager.GetObject
                ' returns Nothing for a missing name and that Nothing becomes a frame.
                For I As Integer = 1 To 11
                    .Add(I, CType(My.Resources.ResourceManager.GetObject("T" & I), Image))
                Next
            End With
        End With
        SearchComputerAnimation = New AnimationData("Search Computer")
        With SearchComputerAnimation
            .Header = "Searching..."
            .Message = String.Empty
            .DialogSize = New Size(220, 120)
            .AnimationPosition = PositionConstants.MiddleCenter
            .HeaderPosition = PositionConstants.UpperCenter
            .MessagePosition = PositionConstants.LowerCenter
            .Speed = 200
            .AllowCancel = False
            .LastAnimationPauseInterval = 0
            With .Images
                For I As Integer = 1 To 7
                    .Add(I, CType(My.Resources.ResourceManager.GetObject("S" & I), Image))
                Next
            End With
        End With

        DeleteFileAnimation = New AnimationData("Delete File")
        With DeleteFileAnimation
            .Header = "Deleting..."
            .Message = String.Empty
            .DialogSize = New Size(180, 120)
            .AnimationPosition = PositionConstants.MiddleCenter
            .HeaderPosition = PositionConstants.UpperCenter
            .MessagePosition = PositionConstants.LowerCenter
            .Speed = 200
            .LastAnimationPauseInterval = 1000
            .AllowCancel = False
            With .Images
                For I As Integer = 1 To 7
                    .Add(I, CType(My.Resources.ResourceManager.GetObject("D" & I), Image))
                Next
            End With
        End With

        PleaseWaitAnimation = New AnimationData("Please Wait")
        With PleaseWaitAnimation
            .Header = "Please wait"
            .Message = String.Empty
            .DialogSize = New Size(300, 120)
            .AnimationPosition = PositionConstants.MiddleCenter
            .HeaderPosition = PositionConstants.UpperCenter
            .MessagePosition = PositionConstants.LowerCenter
            .Speed = 100
            .LastAnimationPauseInterval = 0
            .AllowCancel = False
            With .Images
                For I As Integer = 1 To 24
                    .Add(I, CType(My.Resources.ResourceManager.GetObject("W" & I), Image))
                Next
            End With
        End With

        GrantDatabaseAccessAnimation = New AnimationData("Secure Database")
        With GrantDatabaseAccessAnimation
            .Header = "Granting Access"
            .Message = String.Empty
            .DialogSize = New Size(350, 80)
            .AnimationPosition = PositionConstants.MiddleCenter
            ' This preset and CreateDatabaseAnimation put the header at MiddleCenter, the same
            ' anchor as the animation; the other presets use UpperCenter.
            .HeaderPosition = PositionConstants.MiddleCenter
            .MessagePosition = PositionConstants.LowerCenter
            .Speed = 100
            .LastAnimationPauseInterval = 1000
            .AllowCancel = False
            With .Images
                For I As Integer = 1 To 12
                    .Add(I, CType(My.Resources.ResourceManager.GetObject("C" & I), Image))
                Next
            End With
        End With

        CreateDatabaseAnimation = New AnimationData("Create Database")
        With CreateDatabaseAnimation
            .Header = "Creating Database"
            .Message = String.Empty
            .DialogSize = New Size(350, 80)
            .AnimationPosition = PositionConstants.MiddleCenter
            .HeaderPosition = PositionConstants.MiddleCenter
            .MessagePosition = PositionConstants.LowerCenter
            .Speed = 100
            .LastAnimationPauseInterval = 1000
            .AllowCancel = False
            With .Images
                For I As Integer = 1 To 41
                    .Add(I, CType(My.Resources.ResourceManager.GetObject("A" & I), Image))
                Next
            End With
        End With

        SpinningGlobeAnimation = New AnimationData("Spinning Globe")
        With SpinningGlobeAnimation
            .Header = "Searching the web"
            .Message = "Please wait..."
            .DialogSize = New Size(150, 120)
            .AnimationPosition = PositionConstants.MiddleCenter
            .HeaderPosition = PositionConstants.UpperCenter
            .MessagePosition = PositionConstants.LowerCenter
            .Speed = 200
            .LastAnimationPauseInterval = 0
            .AllowCancel = False
            With .Images
                For I As Integer = 1 To 16
                    .Add(I, CType(My.Resources.ResourceManager.GetObject("G" & I), Image))
                Next
            End With
        End With

        SyncDatabaseAnimation = New AnimationData("Syncronizing Database")
        With SyncDatabaseAnimation
            .Header = "Synchronizing databases"
            .Message = String.Empty
            .DialogSize = New Size(400, 80)
            .AnimationPosition = PositionConstants.MiddleCenter
            .HeaderPosition = PositionConstants.UpperCenter
            .MessagePosition = PositionConstants.LowerCenter
            .Speed = 100
            .LastAnimationPauseInterval = 1000
            .AllowCancel = False
            With .Images
                For I As Integer = 1 To 16
                    .Add(I, CType(My.Resources.ResourceManager.GetObject("B" & I), Image))
                Next
            End With
        End With
        ' Runs the Style setter with the starting value. It has to come after the eight presets
        ' are built, since the setter copies whichever shared reference is current.
        Style = _Style
    End Sub

    ''' <summary>
    ''' Sets the flag that ends the DoWork loop. Show resets it, so a call while no dialog is open
    ''' does not close the next dialog.
    ''' </summary>
    Public Sub Cancel()
        _Cancel = True
        ' The field is read once into a local because the worker thread sets it to Nothing when
        ' the dialog closes; checking and then calling through the field could see it change in
        ' between.
        Dim form As AnimationForm = _MyAnimationForm
        If Not IsNothing(form) Then
            form.Cancel()
        End If
    End Sub
    Public Sub UpdateHeader(ByVal newText As String)
        ' Same single read as in Cancel; before Show or after the dialog ends, the new text is
        ' dropped.
        Dim form As AnimationForm = _MyAnimationForm
        If Not IsNothing(form) Then
            form.UpdateHeader(newText)
        End If
    End Sub
    Public Sub UpdateMessage(ByVal newText As String)
        Dim form As AnimationForm = _MyAnimationForm
        If Not IsNothing(form) Then
            form.UpdateMessage(newText)
        End If

    End Sub
    Public Event CancelClicked(ByVal sender As Object, ByVal e As CancelClickedEventArgs)

    ''' <summary>
    ''' Uses the same veto scheme as AnimationData.RaiseCancelClicked, but for this component's own
    ''' handlers; AniData_CancelClicked relays the data's arguments instead of calling this.
    ''' </summary>
    Friend Function RaiseCancelClicked() As Boolean
        Dim args As New CancelClickedEventArgs
        RaiseEvent CancelClicked(Me, args)
        Return args.Cancel
    End Function

    Public Sub Show()
        ' Shows whatever set _AnimationData holds, which the Style setter chose, so a Style value
        ' outside the enum leaves the previously chosen set in use.
        Show(_AnimationData)
    End Sub
    ''' <summary>
    ''' Shows data's dialog on the worker thread. While a dialog is open, that one stays as it is.
    ''' </summary>
    Public Sub Show(ByVal data As AnimationData)
        If BackgroundWorker1.IsBusy Then Return
        _Cancel = False
        _AnimationVisible = True
        ' The event is raised on the calling thread before the worker starts, so handlers already
        ' see AnimationVisible as True.
        RaiseEvent AnimationVisiblityChanged(Me, New AnimationVisibilityChangedEventArgs(True))
        ' If data is Nothing, DoWork fails at its AddHandler step, and RunWorkerCompleted rethrows
        ' that error.
        BackgroundWorker1.RunWorkerAsync(data)
    End Sub
    Public Sub Show(ByVal aniStyle As AnimationStyles)
        ' A value outside the enum matches no Case, and nothing is shown. Unlike setting Style,
        ' this overload leaves Style and _AnimationData unchanged.
        Select Case aniStyle
            Case AnimationStyles.TransferToServer
                Show(TransferAnimation)
            Case AnimationStyles.SearchComputer
                Show(SearchComputerAnimation)
            Case AnimationStyles.DeleteFile
                Show(DeleteFileAnimation)
            Case AnimationStyles.PleaseWait
                Show(PleaseWaitAnimation)
            Case AnimationStyles.GrantDatabaseAccess
                Show(GrantDatabaseAccessAnimation)
            Case AnimationStyles.CreateDatabase
                Show(CreateDatabaseAnimation)
            Case AnimationStyles.SpinningGlobe
                Show(SpinningGlobeAnimation)
            Case AnimationStyles.SyncDatabase
                Show(SyncDatabaseAnimation)
        End Select
    End Sub
    ''' <summary>
    ''' Passes the same arguments on, so a False set by an outside handler reaches the AnimationData
    ''' that raised the event. A cancel that goes ahead ends the dialog.
    ''' </summary>
    Private Sub AniData_CancelClicked(ByVal sender As Object, ByVal e As CancelClickedEventArgs)
        RaiseEvent CancelClicked(Me, e)
        If e.Cancel Then Cancel()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' The form is created on the worker thread, so its window belongs to that thread and is
        ' driven by the message loop below.
        _MyAnimationForm = New AnimationForm
        Dim data As AnimationData = CType(e.Argument, AnimationData)
        ' The handler is attached for each dialog and removed after the loop. Without the removal,
        ' a preset shown twice would relay each cancel click once for every earlier showing.
        AddHandler data.CancelClicked, AddressOf AniData_CancelClicked
        _MyAnimationForm.AniData = data
        With _MyAnimationForm
            .Size = data.DialogSize
            .Show()
            ' Application.DoEvents processes this thread's messages and keeps the form painted and
            ' responsive. The loop ends only when _Cancel becomes True, through Cancel called
            ' directly or through a relayed cancel click that goes ahead.
            While Not _Cancel
                Application.DoEvents()
            End While
            RemoveHandler data.CancelClicked, AddressOf AniData_CancelClicked
            ' Cleared here as well as in Show, so _Cancel is False whenever no dialog is running.
            _Cancel = False
            .Close()
        End With

        ' From here on, Cancel and the Update methods find Nothing and do nothing.
        _MyAnimationForm = Nothing

    End Sub
    Public Event AnimationVisiblityChanged(ByVal sender As Object, ByVal e As AnimationVisibilityChangedEventArgs)
    ''' <summary>
    ''' BackgroundWorker raises this on the thread that started it when that thread has a Windows
    ''' Forms synchronization context, so handlers can touch controls there. An error in DoWork is
    ''' thrown there too, once the dialog is reported hidden.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ' Cleared before the event is raised, so handlers that read AnimationVisible see False.
        _AnimationVisible = False
        RaiseEvent AnimationVisiblityChanged(Me, New AnimationVisibilityChangedEventArgs(False))
        If Not IsNothing(e.Error) Then Throw New System.Reflection.TargetInvocationException(e.Error)
    End Sub

#Region "Properties"
    <Description("Style of the animation")> _
    Public Property Style() As AnimationStyles
        Get
            Return _Style
        End Get
        Set(ByVal value As AnimationStyles)
            ' _Style is stored even for a value outside the enum; in that case no Case matches and
            ' _AnimationData keeps its previous set.
            _Style = value
            Select Case _Style
                Case AnimationStyles.TransferToServer
                    _AnimationData = TransferAnimation
                Case AnimationStyles.SearchComputer
                    _AnimationData = SearchComputerAnimation
                Case AnimationStyles.DeleteFile
                    _AnimationData = DeleteFileAnimation
                Case AnimationStyles.PleaseWait
                    _AnimationData = PleaseWaitAnimation
                Case AnimationStyles.GrantDatabaseAccess
                    _AnimationData = GrantDatabaseAccessAnimation
                Case AnimationStyles.CreateDatabase
                    _AnimationData = CreateDatabaseAnimation
                Case AnimationStyles.SpinningGlobe
                    _AnimationData = SpinningGlobeAnimation
                Case AnimationStyles.SyncDatabase
                    _AnimationData = SyncDatabaseAnimation
            End Select
        End Set
    End Property
    Private Function ShouldSerializeStyle() As Boolean
        ' The designer writes Style only when it differs from TransferToServer, the value _Style
        ' starts with.
        Return Not (_Style = AnimationStyles.TransferToServer)
    End Function
    ''' <summary>
    ''' True from Show until RunWorkerCompleted runs, a span that covers the worker's whole run
    ''' rather than only the time the form is open.
    ''' </summary>
    <Description("Returns if animation is visible")> _
    Public ReadOnly Property AnimationVisible() As Boolean
        Get
            Return _AnimationVisible
        End Get
    End Property
#End Region


    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Assigned only inside DoWork, and reset to Nothing there once the form is closed.
    ''' </summary>
    Private _MyAnimationForm As AnimationForm
    ''' <summary>
    ''' Written by Cancel, Show and the worker and read by the DoWork loop; the loop has no other
    ''' exit.
    ''' </summary>
    Private _Cancel As Boolean

End Class
