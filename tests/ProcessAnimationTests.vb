Imports System.ComponentModel

''' <summary>
''' Each test gets its own instance of this class, so Animation and Changes start fresh every time.
''' Tests still share the AnimationForm list in Application.OpenForms, which is why Dispose waits
''' for it to empty.
''' </summary>
Public Class ProcessAnimationTests
    Implements IDisposable

    Private ReadOnly Animation As New ProcessAnimation
    ''' <summary>
    ''' Holds the Visible value of each AnimationVisiblityChanged event in the order raised, so a
    ''' test can check how many changes happened as well as their direction.
    ''' </summary>
    Private ReadOnly Changes As New List(Of Boolean)

    Public Sub New()
        AddHandler Animation.AnimationVisiblityChanged, Sub(sender, e) Changes.Add(e.Visible)
    End Sub

    ''' <summary>
    ''' Runs after every test, including failed ones, so a dialog left open cannot be picked up by
    ''' OpenDialog in the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CancelAndWait()
    End Sub

    Private Sub CancelAndWait()
        Animation.Cancel()
        ' Animation.Cancel is not waited on by itself. This loop pumps messages until both the
        ' flag has cleared and no AnimationForm is open, and WaitFor throws TimeoutException after
        ' 10 seconds.
        WaitFor(Function() Not Animation.AnimationVisible AndAlso NoDialog())
    End Sub

    <Fact>
    Public Sub BuiltInSetsLoadTheirFrames()
        Dim sets() As ProcessAnimation.AnimationData = {ProcessAnimation.TransferAnimation, ProcessAnimation.SearchComputerAnimation, _
            ProcessAnimation.DeleteFileAnimation, ProcessAnimation.PleaseWaitAnimation, ProcessAnimation.GrantDatabaseAccessAnimation, _
            ProcessAnimation.CreateDatabaseAnimation, ProcessAnimation.SpinningGlobeAnimation, ProcessAnimation.SyncDatabaseAnimation}
        ' Counts follow the order of the array, e.g. SpinningGlobeAnimation has 16 frames and
        ' CreateDatabaseAnimation has 41.
        Assert.Equal(New Integer() {11, 7, 7, 24, 12, 41, 16, 16}, sets.Select(Function(s) s.Images.Count))
        Assert.All(sets, Sub(s) Assert.DoesNotContain(Nothing, s.Images.Values))
    End Sub

    ''' <summary>
    ''' Speed, Header, Message, LastAnimationPauseInterval and AllowCancel declare their defaults on
    ''' IAnimationData, where TypeDescriptor does not look for them on the class: a new set starts
    ''' at those values, and every other property but Images stays out of designer code until it
    ''' changes.
    ''' </summary>
    <Fact>
    Public Sub NewDataSetStartsAtTheDefaultsAndOnlyAChangeIsWritten()
        Dim data As New ProcessAnimation.AnimationData("AnimationData")
        Dim declared As New List(Of String) From {"Images"}
        ' Only properties carrying a DefaultValueAttribute are checked against a new set. Their
        ' names join declared so that the written query skips them.
        For Each item As PropertyDescriptor In TypeDescriptor.GetProperties(GetType(IAnimationData))
            Dim defaultValue As DefaultValueAttribute = item.Attributes(GetType(DefaultValueAttribute))
            If defaultValue IsNot Nothing Then
                Assert.Equal(defaultValue.Value, item.GetValue(data))
                declared.Add(item.Name)
            End If
        Next
        ' A lambda rather than a list, so each call re-reads ShouldSerializeValue and reflects the
        ' changes made since the previous call.
        Dim written = Function() From item As PropertyDescriptor In TypeDescriptor.GetProperties(data)
                                 Where Not declared.Contains(item.Name) AndAlso item.ShouldSerializeValue(data) Select item.Name
        Assert.Empty(written())
        data.DialogSize = New Size(230, 100)
        data.CustomHeaderPosition = New Point(0, 5)
        data.MessageFont = New Font("MS Sans Serif", 8.25, FontStyle.Bold, GraphicsUnit.Point)
        data.HeaderTextColor = Color.Red
        ' Names are sorted before comparing, so the test does not depend on the order
        ' GetProperties returns.
        Assert.Equal(New String() {"CustomHeaderPosition", "DialogSize", "HeaderTextColor", "MessageFont"}, written().OrderBy(Function(name) name))
    End Sub

    <Fact>
    Public Sub FromSingleImageCutsTheStripIntoFramesAndClearsTheTransparentColour()
        ' The 90-pixel strip cut into 3 frames gives 30x10 frames. Pixel (31,1) of the strip
        ' becomes (1,1) of frame 2 and (32,1) becomes (2,1). The magenta one must turn fully
        ' transparent (alpha 0) while the blue one keeps its colour.
        Dim strip As New Bitmap(90, 10)
        strip.SetPixel(31, 1, Color.Magenta)
        strip.SetPixel(32, 1, Color.Blue)
        Dim data = ProcessAnimation.AnimationData.FromSingleImage("Strip", strip, 3, Color.Magenta)
        Assert.Equal(New Integer() {1, 2, 3}, data.Images.Keys)
        Assert.All(data.Images.Values, Sub(frame) Assert.Equal(New Size(30, 10), frame.Size))
        Dim second As Bitmap = data.Images(2)
        Assert.Equal(0, second.GetPixel(1, 1).A)
        Assert.Equal(Color.Blue.ToArgb(), second.GetPixel(2, 1).ToArgb())
        ' A Nothing strip yields a set with no frames rather than an exception.
        Assert.Empty(ProcessAnimation.AnimationData.FromSingleImage("None", Nothing, 3, Color.Magenta).Images)
    End Sub

    <Fact>
    Public Sub ShowThenCancelOpensAndClosesTheDialog()
        UseFormsContext()
        Animation.Show(ProcessAnimation.AnimationStyles.SpinningGlobe)
        ' AnimationVisible is already True when Show returns, before the dialog has opened on its
        ' thread.
        Assert.True(Animation.AnimationVisible)
        Dim dialog = OpenDialog()
        Assert.Same(ProcessAnimation.SpinningGlobeAnimation, dialog.AniData)
        Assert.Equal(New Size(150, 120), dialog.Size)
        ' A second Show while the dialog is open must not open another one. Changes then holds
        ' just one True and one False.
        Animation.Show(ProcessAnimation.TransferAnimation)
        Assert.Same(dialog, OpenDialog())
        CancelAndWait()
        Assert.Equal(New Boolean() {True, False}, Changes)
    End Sub

    <Fact>
    Public Sub ShowWithTheDefaultStylePlaysTheTransferSet()
        UseFormsContext()
        Animation.Show()
        Assert.Same(ProcessAnimation.TransferAnimation, OpenDialog().AniData)
    End Sub

    <Fact>
    Public Sub CancelWhileNoDialogIsOpenLeavesTheNextOneOpen()
        UseFormsContext()
        ' Cancel with nothing shown comes first. The 200 ms pause gives a leftover cancel time to
        ' close the new dialog, and the asserts check that none did.
        Animation.Cancel()
        Animation.Show(ProcessAnimation.AnimationStyles.DeleteFile)
        Dim dialog = OpenDialog()
        Pause(200)
        Assert.True(Animation.AnimationVisible)
        Assert.False(dialog.IsDisposed)
    End Sub

    <Fact>
    Public Sub UpdateHeaderAndMessageReachTheOpenDialog()
        UseFormsContext()
        Animation.Show(ProcessAnimation.AnimationStyles.SearchComputer)
        Dim dialog = OpenDialog()
        Assert.Equal("Searching...", dialog.HeaderLabel.Text)
        Animation.UpdateHeader("New header")
        Animation.UpdateMessage("New message")
        WaitFor(Function() dialog.HeaderLabel.Text = "New header" AndAlso dialog.MessageLabel.Text = "New message")
        ' Updating the open dialog changes only its labels, not the shared built-in set's Header.
        Assert.Equal("Searching...", ProcessAnimation.SearchComputerAnimation.Header)
    End Sub

    <Fact>
    Public Sub CancelLinkEndsTheDialogUnlessAHandlerVetoesItOncePerClick()
        UseFormsContext()
        Dim data As New ProcessAnimation.AnimationData("Cancelable") With {.AllowCancel = True}
        Animation.Show(data)
        OpenDialog()
        ' Showing and cancelling once before the handler is attached makes the second Show reuse a
        ' set that has already been shown and closed.
        CancelAndWait()
        Dim clicks As Integer = 0
        Dim goAhead As Boolean = False
        AddHandler Animation.CancelClicked, Sub(sender, e)
                                                clicks += 1
                                                ' With goAhead False the click leaves the dialog
                                                ' open; with goAhead True the dialog ends. Each
                                                ' click must raise CancelClicked exactly once.
                                                e.Cancel = goAhead
                                            End Sub
        Animation.Show(data)
        Dim dialog = OpenDialog()
        Assert.True(dialog.CancelLink.Visible)
        ' Invoke runs the click on the dialog's thread and waits for it. The count asserted next
        ' relies on the handler having run by the time Invoke returns.
        dialog.Invoke(New MethodInvoker(AddressOf dialog.CancelLink_LinkClicked))
        Assert.Equal(1, clicks)
        Assert.True(Animation.AnimationVisible)
        goAhead = True
        dialog.Invoke(New MethodInvoker(AddressOf dialog.CancelLink_LinkClicked))
        WaitFor(Function() Not Animation.AnimationVisible AndAlso NoDialog())
        Assert.Equal(2, clicks)
    End Sub

    <Fact>
    Public Sub FrameAndTextsLandAtTheirPlaces()
        UseFormsContext()
        Dim data As New ProcessAnimation.AnimationData("Places") With {
            .DialogSize = New Size(300, 150), .AllowCancel = True, .HeaderTextColor = Color.Red,
            .AnimationPosition = ProcessAnimation.PositionConstants.LowerRight,
            .HeaderPosition = ProcessAnimation.PositionConstants.UpperLeft,
            .MessagePosition = ProcessAnimation.PositionConstants.Custom,
            .CustomMessagePosition = New Point(5, 30), .CustomMessageSize = New Size(100, 20),
            .CancelPosition = ProcessAnimation.PositionConstants.MiddleCenter}
        data.Images.Add(1, New Bitmap(40, 20))
        Animation.Show(data)
        Dim dialog = OpenDialog()
        Dim client = dialog.ClientSize
        ' LowerRight is the last of the nine places, column 2 and row 2. So x = 2*(W-40)\2 = W-40
        ' and y = H-20, putting the 40x20 frame flush in the corner.
        Assert.Equal(New Rectangle(client.Width - 40, client.Height - 20, 40, 20), dialog.AnimationBox.Bounds)
        Assert.Equal(Point.Empty, dialog.HeaderLabel.Location)
        Assert.Equal(Color.Red, dialog.HeaderLabel.ForeColor)
        Assert.Equal(New Rectangle(5, 30, 100, 20), dialog.MessageLabel.Bounds)
        Dim link = dialog.CancelLink.Bounds
        ' MiddleCenter is column 1, row 1, so the link's corner is half the free space each way,
        ' e.g. (W-w)\2.
        Assert.Equal(New Point((client.Width - link.Width) \ 2, (client.Height - link.Height) \ 2), link.Location)
    End Sub

    <Fact>
    Public Sub FramesPlayInKeyOrderAndTheLastIsHeldLonger()
        UseFormsContext()
        Dim frames() As Image = {New Bitmap(1, 1), New Bitmap(1, 1), New Bitmap(1, 1)}
        ' A Speed of 100000 ms keeps the timer from ticking during the test, so only the ShowFrame
        ' calls below advance frames. Keys are added as 3, 1, 2 to check that playback follows key
        ' order.
        Dim data As New ProcessAnimation.AnimationData("Order") With {.Speed = 100000, .LastAnimationPauseInterval = 500}
        data.Images.Add(3, frames(2))
        data.Images.Add(1, frames(0))
        data.Images.Add(2, frames(1))
        Animation.Show(data)
        Dim dialog = OpenDialog()
        Dim shown As New List(Of Tuple(Of Image, Integer))
        ' Each pass records the frame and interval currently set, then advances. The first record
        ' is the frame shown at Load, the third carries 100000+500 for the last frame, and the
        ' fourth wraps back to frame 1.
        For i As Integer = 1 To 4
            shown.Add(Tuple.Create(dialog.AnimationBox.Image, dialog.AnimationTimer.Interval))
            dialog.Invoke(New MethodInvoker(AddressOf dialog.ShowFrame))
        Next
        Assert.Equal({Tuple.Create(frames(0), 100000), Tuple.Create(frames(1), 100000), Tuple.Create(frames(2), 100500), Tuple.Create(frames(0), 100000)}, shown)
    End Sub
End Class
