''' <summary>
''' The message box of Module1.mBox: up to four buttons bt0..bt3, the text in RTextBox1 and the
''' picture in PictureBox1.
''' </summary>
Public Class Dialog1

    ''' <summary>
    ''' Button N answers N.
    ''' </summary>
    Private Sub bt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt0.Click, bt1.Click, bt2.Click, bt3.Click
        mRes = CInt(Mid(sender.Name, 3))
        Me.Close()
    End Sub

    ''' <summary>
    ''' However the dialog closes, mBox may show the next one, and the default instance is made
    ''' afresh with all four buttons.
    ''' </summary>
    Private Sub Dialog1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mBoxShow = False
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Mono's rich text box shows a raw non-ASCII character of an RTF string as "?", so each one
    ''' is handed on as an RTF \uN? escape.
    ''' </summary>
    Friend Class RtfBox
        Inherits System.Windows.Forms.RichTextBox

        Public Shadows Property Rtf() As String
            Get
                Return MyBase.Rtf
            End Get
            Set(ByVal value As String)
                Dim sb As New System.Text.StringBuilder
                For Each ch As Char In value
                    If AscW(ch) > 127 Then sb.Append("\u" & (AscW(ch) - IIf(AscW(ch) > 32767, 65536, 0)) & "?") Else sb.Append(ch)
                Next
                MyBase.Rtf = sb.ToString
            End Set
        End Property
    End Class
End Class
