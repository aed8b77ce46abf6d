' Records which station should start automatically by overwriting Core32.txt with one line of the
' form "AutoStartStation == N", where N depends on which radio button is checked. The write only
' happens if Core32.txt already exists, and the Succes or failed form reports the outcome. After
' Button3's handler has checked every radio button, it enables Button10 on the startup form.
' Button1 closes the form without writing anything.
Imports System.IO
Namespace RADIO_LM
Public Class AutoStart
    ''' <summary>
    ''' Closes the form without touching Core32.txt, and leaves startup.Button10 as it was, because
    ''' only Button3's handler enables it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing runs on load, so the form opens with whatever radio button states the designer set.
    ''' </summary>
    Private Sub AutoStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Checks the radio buttons in order. For each one that is checked, it puts the station line in
    ''' RichTextBox1 and writes that text to the file. If more than one is checked, each match
    ''' rewrites the file, so the last match wins and a result form appears once per match. If none
    ''' is checked, nothing is written and no message is shown.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If RadioButton1.Checked = True Then
            RichTextBox1.Clear()
            RichTextBox1.Text = "AutoStartStation == 0"
            ' The relative name is resolved against the process's current directory, not
            ' necessarily the folder holding the executable.
            Dim fileName As String = "Core32.txt"
            ' The file must already exist; a missing file is reported through failed and is never
            ' created here.
            If System.IO.File.Exists(fileName) = True Then
                ' This StreamWriter constructor truncates the file, so the earlier contents are
                ' replaced, not appended to.
                Dim objWriter As New System.IO.StreamWriter(fileName)
                ' Write adds no newline, so the file holds exactly the text, such as
                ' "AutoStartStation == 0".
                objWriter.Write(RichTextBox1.Text)
                objWriter.Close()
                ' Succes is shown non-modally, so the handler carries on with the remaining checks
                ' at once.
                Succes.Show()

            Else
                ' Only the failure form is shown here; RichTextBox1 still holds the text that was
                ' not saved.
                failed.Show()
            End If
        End If
        ' RadioButton2 maps to 1; the number is one less than the button's index for RadioButton1
        ' through RadioButton7.
        If RadioButton2.Checked = True Then
            RichTextBox1.Clear()
            RichTextBox1.Text = "AutoStartStation == 1"
            Dim fileName As String = "Core32.txt"
            If System.IO.File.Exists(fileName) = True Then
                Dim objWriter As New System.IO.StreamWriter(fileName)
                objWriter.Write(RichTextBox1.Text)
                objWriter.Close()
                Succes.Show()

            Else
                failed.Show()
            End If
        End If
        ' The Else of this block means RadioButton4 to RadioButton6 are only examined when
        ' RadioButton3 is unchecked.
        If RadioButton3.Checked = True Then
            RichTextBox1.Clear()
            RichTextBox1.Text = "AutoStartStation == 2"
            Dim fileName As String = "Core32.txt"
            If System.IO.File.Exists(fileName) = True Then
                Dim objWriter As New System.IO.StreamWriter(fileName)
                objWriter.Write(RichTextBox1.Text)
                objWriter.Close()
                Succes.Show()

            Else
                failed.Show()
            End If
        Else
            ' Worked case: if RadioButton5 is checked and RadioButton3 is not, the file is
            ' overwritten with "AutoStartStation == 4" and Succes is shown.
            If RadioButton4.Checked = True Then
                RichTextBox1.Clear()
                RichTextBox1.Text = "AutoStartStation == 3"
                Dim fileName As String = "Core32.txt"
                If System.IO.File.Exists(fileName) = True Then
                    Dim objWriter As New System.IO.StreamWriter(fileName)
                    objWriter.Write(RichTextBox1.Text)
                    objWriter.Close()
                    Succes.Show()

                Else
                    failed.Show()
                End If
            End If
            If RadioButton5.Checked = True Then
                RichTextBox1.Clear()
                RichTextBox1.Text = "AutoStartStation == 4"
                Dim fileName As String = "Core32.txt"
                If System.IO.File.Exists(fileName) = True Then
                    Dim objWriter As New System.IO.StreamWriter(fileName)
                    objWriter.Write(RichTextBox1.Text)
                    objWriter.Close()
                    Succes.Show()

                Else
                    failed.Show()
                End If
            End If
            If RadioButton6.Checked = True Then
                RichTextBox1.Clear()
                RichTextBox1.Text = "AutoStartStation == 5"
                Dim fileName As String = "Core32.txt"
                If System.IO.File.Exists(fileName) = True Then
                    Dim objWriter As New System.IO.StreamWriter(fileName)
                    objWriter.Write(RichTextBox1.Text)
                    objWriter.Close()
                    Succes.Show()

                Else
                    failed.Show()
                End If
            End If
        End If
        ' RadioButton7 writes 6, which follows the index-minus-one pattern that ends here.
        If RadioButton7.Checked = True Then
            RichTextBox1.Clear()
            RichTextBox1.Text = "AutoStartStation == 6"
            Dim fileName As String = "Core32.txt"
            If System.IO.File.Exists(fileName) = True Then
                Dim objWriter As New System.IO.StreamWriter(fileName)
                objWriter.Write(RichTextBox1.Text)
                objWriter.Close()
                Succes.Show()

            Else
                failed.Show()
            End If
        End If
        ' From here on, the number written no longer tracks the button index this way:
        ' RadioButton8 writes 8, and 7 comes only from RadioButton16.
        If RadioButton8.Checked = True Then
            RichTextBox1.Clear()
            RichTextBox1.Text = "AutoStartStation == 8"
            Dim fileName As String = "Core32.txt"
            If System.IO.File.Exists(fileName) = True Then
                Dim objWriter As New System.IO.StreamWriter(fileName)
                objWriter.Write(RichTextBox1.Text)
                objWriter.Close()
                Succes.Show()

            Else
                failed.Show()
            End If
        End If
        ' The Else of this block means RadioButton10 to RadioButton12 are only examined when
        ' RadioButton9 is unchecked.
        If RadioButton9.Checked = True Then
            RichTextBox1.Clear()
            RichTextBox1.Text = "AutoStartStation == 9"
            Dim fileName As String = "Core32.txt"
            If System.IO.File.Exists(fileName) = True Then
                Dim objWriter As New System.IO.StreamWriter(fileName)
                objWriter.Write(RichTextBox1.Text)
                objWriter.Close()
                Succes.Show()

            Else
                failed.Show()
            End If
        Else
            ' RadioButton10 to RadioButton12 write their own index as the number, for example
            ' RadioButton11 writes 11.
            If RadioButton10.Checked = True Then
                RichTextBox1.Clear()
                RichTextBox1.Text = "AutoStartStation == 10"
                Dim fileName As String = "Core32.txt"
                If System.IO.File.Exists(fileName) = True Then
                    Dim objWriter As New System.IO.StreamWriter(fileName)
                    objWriter.Write(RichTextBox1.Text)
                    objWriter.Close()
                    Succes.Show()

                Else
                    failed.Show()
                End If
            End If
            If RadioButton11.Checked = True Then
                RichTextBox1.Clear()
                RichTextBox1.Text = "AutoStartStation == 11"
                Dim fileName As String = "Core32.txt"
                If System.IO.File.Exists(fileName) = True Then
                    Dim objWriter As New System.IO.StreamWriter(fileName)
                    objWriter.Write(RichTextBox1.Text)
                    objWriter.Close()
                    Succes.Show()

                Else
                    failed.Show()
                End If
            End If
            If RadioButton12.Checked = True Then
                RichTextBox1.Clear()
                RichTextBox1.Text = "AutoStartStation == 12"
                Dim fileName As String = "Core32.txt"
                If System.IO.File.Exists(fileName) = True Then
                    Dim objWriter As New System.IO.StreamWriter(fileName)
                    objWriter.Write(RichTextBox1.Text)
                    objWriter.Close()
                    Succes.Show()

                Else
                    failed.Show()
                End If
            End If
        End If
        ' RadioButton13 to RadioButton15 sit outside any Else, so each is checked no matter what
        ' came before.
        If RadioButton13.Checked = True Then
            RichTextBox1.Clear()
            RichTextBox1.Text = "AutoStartStation == 13"
            Dim fileName As String = "Core32.txt"
            If System.IO.File.Exists(fileName) = True Then
                Dim objWriter As New System.IO.StreamWriter(fileName)
                objWriter.Write(RichTextBox1.Text)
                objWriter.Close()
                Succes.Show()

            Else
                failed.Show()
            End If
        End If
        If RadioButton14.Checked = True Then
            RichTextBox1.Clear()
            RichTextBox1.Text = "AutoStartStation == 14"
            Dim fileName As String = "Core32.txt"
            If System.IO.File.Exists(fileName) = True Then
                Dim objWriter As New System.IO.StreamWriter(fileName)
                objWriter.Write(RichTextBox1.Text)
                objWriter.Close()
                Succes.Show()

            Else
                failed.Show()
            End If
        End If
        If RadioButton15.Checked = True Then
            RichTextBox1.Clear()
            RichTextBox1.Text = "AutoStartStation == 15"
            Dim fileName As String = "Core32.txt"
            If System.IO.File.Exists(fileName) = True Then
                Dim objWriter As New System.IO.StreamWriter(fileName)
                objWriter.Write(RichTextBox1.Text)
                objWriter.Close()
                Succes.Show()

            Else
                failed.Show()
            End If
        End If
        ' RadioButton16 writes 7, the only button that produces that number.
        If RadioButton16.Checked = True Then
            RichTextBox1.Clear()
            RichTextBox1.Text = "AutoStartStation == 7"
            Dim fileName As String = "Core32.txt"
            If System.IO.File.Exists(fileName) = True Then
                Dim objWriter As New System.IO.StreamWriter(fileName)
                objWriter.Write(RichTextBox1.Text)
                objWriter.Close()
                Succes.Show()

            Else
                failed.Show()
            End If
        End If

        ' RadioButton17 writes 16, the highest number any button produces.
        If RadioButton17.Checked = True Then
            RichTextBox1.Clear()
            RichTextBox1.Text = "AutoStartStation == 16"
            Dim fileName As String = "Core32.txt"
            If System.IO.File.Exists(fileName) = True Then
                Dim objWriter As New System.IO.StreamWriter(fileName)
                objWriter.Write(RichTextBox1.Text)
                objWriter.Close()
                Succes.Show()

            Else
                failed.Show()
            End If
        End If
        ' Runs after every check whatever happened, so Button10 on the startup form is enabled
        ' even after a failure or when no button was checked.
        startup.Button10.Enabled = True
    End Sub
End Class
End Namespace
