''' <summary>
''' Help centre, licence, updates, and the reorderable tab control and icon combo box.
''' </summary>
Public Class HelpTests
    Inherits FormTest

    <Fact>
    Public Sub HelpCentreButtonsOpenTheirWindowsAndOkCloses()
        ' The project's help-centre form shares its name with the WinForms control, so the type is
        ' qualified and the instance is taken from My.Forms.
        Dim help As RADIO_LM.TabControl = My.Forms.TabControl
        help.Show()
        help.Button1.PerformClick()
        help.Button2.PerformClick()
        help.Button3.PerformClick()
        help.Button4.PerformClick()
        help.Button6.PerformClick()
        ' The start form is reached through My.Forms because a bare "start" would resolve to the
        ' inherited Start function, since Visual Basic ignores case.
        Assert.True(AboutForm.Visible AndAlso License.Visible AndAlso Topics.Visible AndAlso Login.Visible AndAlso My.Forms.start.Visible)
        ' The About window's version shows as the text of one of its controls.
        Assert.Contains("VERZIJA: 1.1.1", AboutForm.Controls.Cast(Of Control)().Select(Function(c) c.Text))
        help.Button5.PerformClick()
        ' PumpUntil processes messages until Button5 has disposed the help centre, and it fails
        ' after 30 seconds.
        PumpUntil(Function() help.IsDisposed)
    End Sub

    <Fact>
    Public Sub LicenceOkIsEnabledOnlyWhileTheBoxIsTicked()
        Dim licence As License = License
        licence.Show()
        ' Button3 starts disabled, then follows CheckBox1 each way it changes.
        Assert.False(licence.Button3.Enabled)
        licence.CheckBox1.Checked = True
        Assert.True(licence.Button3.Enabled)
        licence.CheckBox1.Checked = False
        Assert.False(licence.Button3.Enabled)
        licence.CheckBox1.Checked = True
        licence.Button3.PerformClick()
        PumpUntil(Function() licence.IsDisposed)
    End Sub

    <Fact>
    Public Sub UpdatesOpenTheBrowserWhoseButtonsEachRun()
        Dim updates As LOG1 = LOG1
        updates.Show()
        updates.Button1.PerformClick()
        Assert.True(UpdateForm.Visible)
        ' Each ToolStripButton is clicked once, so any handler that throws fails the test.
        For Each button As ToolStripButton In UpdateForm.ToolStrip1.Items.OfType(Of ToolStripButton)()
            button.PerformClick()
        Next
        updates.Button5.PerformClick()
        PumpUntil(Function() updates.IsDisposed)
    End Sub

    ''' <summary>
    ''' Selects the tab named from, presses the left button and lets it go over the header of the
    ''' tab named onto (or at the given point), and returns the tabs' order.
    ''' </summary>
    Private Shared Function Drop(from As String, onto As String, Optional at As Point = Nothing) As String
        ' A fresh host and control for each call means every drop starts from the order ABCD.
        Using host As New Form()
            Dim tabs As New TabControlDnD()
            For Each name As String In {"A", "B", "C", "D"}
                tabs.TabPages.Add(name, name)
            Next
            host.Controls.Add(tabs)
            host.Show()
            tabs.SelectedTab = tabs.TabPages(from)
            If onto IsNot Nothing Then
                Dim header As Rectangle = tabs.GetTabRect(tabs.TabPages.IndexOfKey(onto))
                ' Aiming at the centre of the target's header makes the drop land on that tab
                ' whatever header size the control draws.
                at = New Point(header.X + header.Width \ 2, header.Y + header.Height \ 2)
            End If
            ' The test cannot post real mouse input, so down, move and up at one point go through
            ' the control's protected On methods, and the control does its own reordering.
            Raise(tabs, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0))
            Raise(tabs, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, at.X, at.Y, 0))
            Raise(tabs, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0))
            Return String.Concat(tabs.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text))
        End Using
    End Function

    <Fact>
    Public Sub DraggedTabMovesOntoTheTabItIsDroppedOn()
        ' A dragged tab takes the index of the tab it lands on: D onto B takes index 1 and gives
        ' ADBC, and A onto C takes index 2 and gives BCAD. Dropping on itself, or at a point off
        ' every header, leaves ABCD unchanged.
        Assert.Equal("ADBC", Drop("D", "B"))
        Assert.Equal("BCAD", Drop("A", "C"))
        Assert.Equal("ABCD", Drop("C", "C"))
        Assert.Equal("ABCD", Drop("C", Nothing, New Point(100, 150)))
    End Sub

    <Fact>
    Public Sub ComboIconDrawsTheIconOnlyForItemsThatHaveOne()
        Using combo As New ComboIcon(), icon As New Bitmap(16, 16)
            ' A solid red icon lets the pixel at (8, 8) show whether the icon was drawn.
            Graphics.FromImage(icon).Clear(Color.Red)
            combo.ImageList.Images.Add(icon)
            combo.Items.Add(New ComboBoxIconItem With {.Text = "A", .ImageIndex = 0})
            combo.Items.Add(New ComboBoxIconItem With {.Text = "B"})
            combo.Items.Add("C")
            For index As Integer = 0 To 2
                Using canvas As New Bitmap(100, 16), g As Graphics = Graphics.FromImage(canvas)
                    Raise(combo, "OnDrawItem", New DrawItemEventArgs(g, combo.Font, New Rectangle(0, 0, 100, 16), index, DrawItemState.None, Color.Black, Color.White))
                    ' Only item 0 has an ImageIndex; item B has none and the plain string C is not
                    ' an icon item, so neither turns that pixel red.
                    Assert.Equal(index = 0, canvas.GetPixel(8, 8).ToArgb() = Color.Red.ToArgb())
                End Using
            Next
        End Using
    End Sub
End Class
