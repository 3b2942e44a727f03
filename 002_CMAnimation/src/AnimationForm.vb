''' <summary>
''' The dialog that ProcessAnimation's DoWork creates, shows and pumps on the worker thread. It
''' plays AniData's frames and shows its header, message and cancel link at their places.
''' </summary>
Friend Class AnimationForm
    Inherits System.Windows.Forms.Form

    Public AniData As ProcessAnimation.AnimationData
    Friend AnimationBox As New PictureBox With {.SizeMode = PictureBoxSizeMode.AutoSize}
    Friend HeaderLabel As New Label
    Friend MessageLabel As New Label
    Friend WithEvents CancelLink As New LinkLabel With {.Text = "Cancel", .AutoSize = True}
    Friend WithEvents AnimationTimer As New Timer
    ''' <summary>
    ''' Index, in key order, of the frame that ShowFrame shows next.
    ''' </summary>
    Private _NextFrame As Integer

    Public Sub New()
        FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        ControlBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        Controls.AddRange(New Control() {AnimationBox, HeaderLabel, MessageLabel, CancelLink})
    End Sub

    ''' <summary>
    ''' The timer starts here, once the form is shown: under Mono a timer started on this thread
    ''' before that never ticks.
    ''' </summary>
    Private Sub AnimationForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        HeaderLabel.Text = AniData.Header
        HeaderLabel.Font = AniData.HeaderFont
        HeaderLabel.ForeColor = AniData.HeaderTextColor
        MessageLabel.Text = AniData.Message
        MessageLabel.Font = AniData.MessageFont
        MessageLabel.ForeColor = AniData.MessageTextColor
        CancelLink.Visible = AniData.AllowCancel
        ShowFrame()
        AnimationTimer.Start()
    End Sub

    ''' <summary>
    ''' Shows the next frame for Speed ms, the last one LastAnimationPauseInterval ms longer, then
    ''' starts over. A Nothing frame draws nothing.
    ''' </summary>
    Friend Sub ShowFrame() Handles AnimationTimer.Tick
        Dim frames As IList(Of Image) = AniData.Images.Values
        If frames.Count > 0 Then
            AnimationBox.Image = frames(_NextFrame)
            AnimationTimer.Interval = AniData.Speed + If(_NextFrame = frames.Count - 1, AniData.LastAnimationPauseInterval, 0)
            _NextFrame = (_NextFrame + 1) Mod frames.Count
        End If
        PlaceControls()
    End Sub

    Private Sub PlaceControls()
        With AniData
            AnimationBox.Location = Place(.AnimationPosition, .CustomAnimationPosition, AnimationBox.Size)
            PlaceText(HeaderLabel, .HeaderPosition, .CustomHeaderPosition, .CustomHeaderSize)
            PlaceText(MessageLabel, .MessagePosition, .CustomMessagePosition, .CustomMessageSize)
            CancelLink.Location = Place(.CancelPosition, .CustomCancelPosition, CancelLink.Size)
        End With
    End Sub

    ''' <summary>
    ''' A fixed place sizes the label to its text; Custom gives it customSize as its box.
    ''' </summary>
    Private Sub PlaceText(ByVal target As Label, ByVal position As ProcessAnimation.PositionConstants, ByVal customPosition As Point, ByVal customSize As Size)
        target.AutoSize = position <> ProcessAnimation.PositionConstants.Custom
        If Not target.AutoSize Then target.Size = customSize
        target.Location = Place(position, customPosition, target.Size)
    End Sub

    ''' <summary>
    ''' Top-left corner of an item of itemSize: the fixed places are three rows of three in the
    ''' client area, in the order of PositionConstants; Custom is customPosition.
    ''' </summary>
    Private Function Place(ByVal position As ProcessAnimation.PositionConstants, ByVal customPosition As Point, ByVal itemSize As Size) As Point
        If position = ProcessAnimation.PositionConstants.Custom Then Return customPosition
        Return New Point((position Mod 3) * (ClientSize.Width - itemSize.Width) \ 2, (position \ 3) * (ClientSize.Height - itemSize.Height) \ 2)
    End Function

    ''' <summary>
    ''' ProcessAnimation ends the dialog when the cancel goes ahead.
    ''' </summary>
    Friend Sub CancelLink_LinkClicked() Handles CancelLink.LinkClicked
        AniData.RaiseCancelClicked()
    End Sub

    ''' <summary>
    ''' ProcessAnimation calls these three from the caller's thread; the work runs on the dialog's.
    ''' </summary>
    Public Sub Cancel()
        OnDialogThread(AddressOf AnimationTimer.Stop)
    End Sub
    Public Sub UpdateHeader(ByVal newText As String)
        OnDialogThread(Sub() ShowText(HeaderLabel, newText))
    End Sub
    Public Sub UpdateMessage(ByVal newText As String)
        OnDialogThread(Sub() ShowText(MessageLabel, newText))
    End Sub

    Private Sub OnDialogThread(ByVal work As MethodInvoker)
        If InvokeRequired Then BeginInvoke(work) Else work()
    End Sub

    Private Sub ShowText(ByVal target As Label, ByVal newText As String)
        target.Text = newText
        PlaceControls()
    End Sub
End Class
