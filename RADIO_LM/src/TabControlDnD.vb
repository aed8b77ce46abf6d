' Lets the user reorder tabs by dragging a header with the left mouse button. OnMouseDown records
' the selected tab in _TabPage as the drag source. OnMouseMove then sets the cursor to show which
' way the hovered header lies. OnMouseUp moves the source page next to the header it is dropped on
' and clears _TabPage. GetTabPageFromXY supplies the header hit-test that both need.
Option Infer On
Option Strict On

Imports System
Imports System.Drawing

Namespace RADIO_LM

Public Class TabControlDnD
    Inherits System.Windows.Forms.TabControl
    '------------------------------------------------------------------------------------------------------------------
    ' used for storing draging source TabPage
    '------------------------------------------------------------------------------------------------------------------
    Private _TabPage As TabPage = Nothing

    '------------------------------------------------------------------------------------------------------------------
    ' mouse button is down, store tabpage if it's under cursor
    '------------------------------------------------------------------------------------------------------------------
    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        ' The source is SelectedTab rather than a hit-tested tab; an empty header rectangle leaves
        ' _TabPage unset, so no drag begins.
        If e.Button = MouseButtons.Left AndAlso SelectedTab IsNot Nothing AndAlso Not GetTabRect(SelectedIndex).IsEmpty Then _TabPage = SelectedTab
        MyBase.OnMouseDown(e)
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    ' mouse moves over control, check if we are dragging something
    ' and if it is over some other Tab
    '------------------------------------------------------------------------------------------------------------------
    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        ' The drag cursor applies only while the left button is held and a source is recorded;
        ' otherwise the cursor is reset.
        If e.Button = MouseButtons.Left AndAlso _TabPage IsNot Nothing Then
            Dim TabHover As TabPage = GetTabPageFromXY(e.X, e.Y)
            If TabHover IsNot Nothing Then
                ' Comparing indexes gives direction: PanWest when the hovered tab is to the left,
                ' PanEast to the right, Default over the source itself.
                If TabPages.IndexOf(TabHover) < TabPages.IndexOf(_TabPage) Then
                    Cursor = Cursors.PanWest
                ElseIf TabPages.IndexOf(TabHover) > TabPages.IndexOf(_TabPage) Then
                    Cursor = Cursors.PanEast
                Else
                    Cursor = Cursors.Default
                End If
            Else
                ' The pointer is off every header, for example over the page body, so a drop here
                ' does nothing.
                Cursor = Cursors.No
            End If
        Else
            Cursor = Cursors.Default
        End If
        MyBase.OnMouseMove(e)
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    ' button is released, check if are dragging 
    ' and if we should drop dragging TabPage
    '------------------------------------------------------------------------------------------------------------------
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        If e.Button = MouseButtons.Left AndAlso _TabPage IsNot Nothing Then
            Dim TabHover As TabPage = GetTabPageFromXY(e.X, e.Y)
            ' A drop on the source itself or off the headers changes no order, but the state is
            ' still cleared below.
            If TabHover IsNot Nothing AndAlso Not TabHover.Equals(_TabPage) Then
                If TabPages.IndexOf(TabHover) < TabPages.IndexOf(_TabPage) Then
                    ' Source is to the right; example with A,B,C,D, dragging D (3) onto B (1):
                    ' removing D leaves B at 1, inserting at 1 gives A,D,B,C, before the target.
                    TabPages.Remove(_TabPage)
                    TabPages.Insert(TabPages.IndexOf(TabHover), _TabPage)
                    SelectedTab = _TabPage
                ElseIf TabPages.IndexOf(TabHover) > TabPages.IndexOf(_TabPage) Then
                    ' Source is to the left; example dragging A (0) onto C (2): removing A shifts
                    ' C to 1, inserting at 2 gives B,C,A,D, after the target.
                    TabPages.Remove(_TabPage)
                    TabPages.Insert(TabPages.IndexOf(TabHover) + 1, _TabPage)
                    SelectedTab = _TabPage
                End If
            End If
        End If
        ' Cleared on every mouse up, whatever the button, so a later move does not continue a
        ' finished drag.
        _TabPage = Nothing
        Cursor = Cursors.Default
        MyBase.OnMouseUp(e)
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    ' helper function for getting a TabPage from coordinates
    '------------------------------------------------------------------------------------------------------------------
    Private Function GetTabPageFromXY(x As Integer, y As Integer) As TabPage
        ' Linear scan returning the first header containing the point, or Nothing when none does.
        For i As Integer = 0 To TabPages.Count - 1
            If GetTabRect(i).Contains(x, y) Then Return TabPages(i)
        Next
        Return Nothing
    End Function
End Class

End Namespace
