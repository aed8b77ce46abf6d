Namespace RADIO_LM

Public Class ComboIcon
    Inherits ComboBox

    ''' <summary>
    ''' OwnerDrawFixed makes the list call OnDrawItem for every entry.
    ''' </summary>
    Sub New()
        MyBase.New()
        '//Draw icon / image / item alongside the text:

        DrawMode = DrawMode.OwnerDrawFixed
    End Sub

    Property ImageList() As ImageList
        Get
            Return ListaImg1
        End Get
        Set(ByVal value As ImageList)
            ListaImg1 = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as an empty list, so an index on it throws and falls to plain text.
    ''' </summary>
    Private ListaImg1 As New ImageList
    Protected Overrides Sub OnDrawItem(ByVal e As System.Windows.Forms.DrawItemEventArgs)


        e.DrawBackground()
        e.DrawFocusRectangle()

        '//Create a ComboBoxIconItem class (deriving from ComboBoxItem) 
        '  and assign an Image Property:
        Dim _Item As ComboBoxIconItem
        ' The text is shifted right by one image width when an icon is drawn.
        Dim _ItemSize As Size = ListaImg1.ImageSize
        Dim _Rect As Rectangle = e.Bounds
        Dim _Brush As New SolidBrush(e.ForeColor)
        ' Items that are not ComboBoxIconItem fail the cast and are drawn through ToString below.
        Try
            '//Get item
            _Item = CType(Items(e.Index), ComboBoxIconItem)

            If (_Item.ImageIndex <> -1) Then
                '//Draw the icon...
                '//ImageList is the ImageList component you used for assigning images
                '  at design time (ImageIndex)

                ImageList.Draw(e.Graphics, _Rect.Left, _Rect.Top, _Item.ImageIndex)
                '//Draw text:
                e.Graphics.DrawString(_Item.Text, e.Font, _Brush, _Rect.Left + _ItemSize.Width, _Rect.Top)
            Else
                '//Only draw text:
                e.Graphics.DrawString(_Item.Text, e.Font, _Brush, _Rect.Left, _Rect.Top)
            End If
        Catch ex As Exception
            ' Index -1 is the edit area with no item, so the control's own Text is drawn.
            If (e.Index <> -1) Then
                '//Draw only text:
                e.Graphics.DrawString(Items(e.Index).ToString, e.Font, _Brush, _Rect.Left, _Rect.Top)
            Else
                '//Enable Editing, otherwise the user region
                '  will only show the icon
                e.Graphics.DrawString(Me.Text, e.Font, _Brush, _Rect.Left, _Rect.Top)
            End If

        End Try
        _Brush.Dispose()

        MyBase.OnDrawItem(e)

    End Sub

End Class

End Namespace
