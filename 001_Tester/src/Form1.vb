Imports CMAnimation

''' <summary>
''' Test form for the ProcessAnimation control. A combo box selects one of the built-in styles and
''' shows that style's data set in a property grid. Three buttons build custom AnimationData objects
''' and show them, and a timer pushes a growing counter into the dialog's message. StyleSets,
''' AniData and Counter are the state shared between handlers. StyleSets must be filled before the
''' combo's selection is set in Load, because that selection raises SelectedIndexChanged, which
''' indexes into StyleSets.
''' </summary>
Public Class Form1

    Dim AniData As ProcessAnimation.AnimationData
    ''' <summary>
    ''' Never reset, so stopping and restarting the timer continues the count (for example 5 is
    ''' followed by 6).
    ''' </summary>
    Dim Counter As Integer = 0
    ' The built-in sets in the order of AnimationStyles, filled once ProcessAnimation1 has made them.
    Dim StyleSets() As ProcessAnimation.AnimationData

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StyleSets = New ProcessAnimation.AnimationData() {ProcessAnimation.TransferAnimation, ProcessAnimation.SearchComputerAnimation, _
            ProcessAnimation.DeleteFileAnimation, ProcessAnimation.PleaseWaitAnimation, ProcessAnimation.GrantDatabaseAccessAnimation, _
            ProcessAnimation.CreateDatabaseAnimation, ProcessAnimation.SpinningGlobeAnimation, ProcessAnimation.SyncDatabaseAnimation}
        ' GetValues returns the members sorted by underlying value, so combo index i matches
        ' StyleSets(i) only while the array keeps that same order.
        For Each style As ProcessAnimation.AnimationStyles In [Enum].GetValues(GetType(ProcessAnimation.AnimationStyles))
            ComboBox1.Items.Add(style)
        Next
        ComboBox1.SelectedItem = ProcessAnimation1.Style
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ProcessAnimation1.Style = CType(ComboBox1.SelectedItem, ProcessAnimation.AnimationStyles)
        ' This relies on the combo holding exactly the enum members, added in the loop above, so
        ' SelectedIndex is a valid array index.
        PropertyGrid1.SelectedObject = StyleSets(ComboBox1.SelectedIndex)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ProcessAnimation1.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ProcessAnimation1.Cancel()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Timer1.Start()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Timer1.Stop()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Counter += 1
        ProcessAnimation1.UpdateMessage(Counter.ToString)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Each click creates a fresh object and replaces whatever AniData held before.
        AniData = New ProcessAnimation.AnimationData("User-defined")
        With AniData
            .Header = "User-defined animation"
            .Message = "Built in code"
            .DialogSize = New Size(260, 120)
            .AnimationPosition = ProcessAnimation.PositionConstants.MiddleLeft
            ' With Custom, the message area comes from the two properties below, spanning x 50 to
            ' 240 (50 + 190) inside the 260-wide dialog.
            .MessagePosition = ProcessAnimation.PositionConstants.Custom
            .CustomMessagePosition = New Point(50, 40)
            .CustomMessageSize = New Size(190, 20)
            .AllowCancel = True
            ' The integer keys 1 to 3 pair with the resources R1 to R3.
            .Images.Add(1, My.Resources.R1)
            .Images.Add(2, My.Resources.R2)
            .Images.Add(3, My.Resources.R3)
        End With
        PropertyGrid1.SelectedObject = AniData
        ProcessAnimation1.Show(AniData)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The set is built from one image resource rather than from a list of frames.
        AniData = ProcessAnimation.AnimationData.FromSingleImage("Fast", My.Resources.appstar2, 8, Color.Magenta)
        PropertyGrid1.SelectedObject = AniData
        ProcessAnimation1.Show(AniData)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        AniData = New ProcessAnimation.AnimationData("From Image List")
        ' Resource names are built as "R1" through "R11", and each one is stored under its own
        ' number as the key.
        For I As Integer = 1 To 11
            AniData.Images.Add(I, CType(My.Resources.ResourceManager.GetObject("R" & I), Image))
        Next
        PropertyGrid1.SelectedObject = AniData
        ProcessAnimation1.Show(AniData)
    End Sub

    Private Sub ProcessAnimation1_AnimationVisiblityChanged(ByVal sender As Object, ByVal e As CMAnimation.ProcessAnimation.AnimationVisibilityChangedEventArgs) Handles ProcessAnimation1.AnimationVisiblityChanged
        ' The handler name keeps the event's spelling, AnimationVisiblityChanged, which the
        ' Handles clause requires.
        Label2.Text = If(e.Visible, "Animation is visible", "Animation is not visible")
    End Sub

    Private Sub ProcessAnimation1_CancelClicked(ByVal sender As System.Object, ByVal e As CMAnimation.ProcessAnimation.CancelClickedEventArgs) Handles ProcessAnimation1.CancelClicked

        ' e.Cancel is True only when Yes is chosen; No is the default, so Enter declines.
        e.Cancel = MessageBox.Show("Do you really want to cancel?", "Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes
    End Sub


End Class
