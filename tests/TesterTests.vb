''' <summary>
''' Drives the Tester's main window through its controls, as a user does.
''' </summary>
Public Class TesterTests
    Implements IDisposable

    ''' <summary>
    ''' A new window per test, shown by the constructor so its controls are live for PerformClick.
    ''' </summary>
    Private ReadOnly Window As New Tester.Form1

    Public Sub New()
        Window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Button2 ends any animation a test left running. The wait covers both the dialog closing
        ' and the status label updating.
        Click("Button2")
        WaitFor(Function() NoDialog() AndAlso Status() = "Animation is not visible")
        Window.Dispose()
    End Sub

    Private Sub Click(ByVal button As String)
        CType(Window.Controls(button), Button).PerformClick()
    End Sub

    Private Function Status() As String
        Return Window.Controls("Label2").Text
    End Function

    Private Function Grid() As PropertyGrid
        Return Window.Controls("PropertyGrid1")
    End Function

    <Fact>
    Public Sub ChosenStyleStartsAndStops()
        UseFormsContext()
        ' Choosing a style in the combo box must put that style's shared set into the property
        ' grid.
        CType(Window.Controls("ComboBox1"), ComboBox).SelectedItem = ProcessAnimation.AnimationStyles.DeleteFile
        Assert.Same(ProcessAnimation.DeleteFileAnimation, Grid().SelectedObject)
        Click("Button1")
        Assert.Equal("Animation is visible", Status())
        Assert.Same(ProcessAnimation.DeleteFileAnimation, OpenDialog().AniData)
        Click("Button2")
        WaitFor(Function() NoDialog() AndAlso Status() = "Animation is not visible")
    End Sub

    <Fact>
    Public Sub CounterTicksReachTheOpenDialogUntilStopped()
        UseFormsContext()
        Click("Button1")
        Dim dialog = OpenDialog()
        ' Once the counter has pushed "2" into the open dialog, Button3 must stop further updates.
        ' The 300 ms pause then checks that the text stays put.
        Click("Button5")
        WaitFor(Function() dialog.MessageLabel.Text = "2")
        Click("Button3")
        Dim stopped As String = dialog.MessageLabel.Text
        Pause(300)
        Assert.Equal(stopped, dialog.MessageLabel.Text)
    End Sub

    ''' <summary>
    ''' Each row gives a button that loads its own set, the frame count that set must have, and
    ''' whether its cancel link shows.
    ''' </summary>
    <Theory>
    <InlineData("Button4", 3, True)>
    <InlineData("Button6", 8, False)>
    <InlineData("Button7", 11, False)>
    Public Sub OwnSetsShowTheirFrames(ByVal button As String, ByVal frames As Integer, ByVal allowCancel As Boolean)
        UseFormsContext()
        Click(button)
        Dim dialog = OpenDialog()
        Assert.Same(Grid().SelectedObject, dialog.AniData)
        Assert.Equal(frames, dialog.AniData.Images.Count)
        Assert.Equal(allowCancel, dialog.CancelLink.Visible)
    End Sub
End Class
