' A dialog for three info values kept in a shared Inf array and in the Info table of dbZvit. On
' load it copies Inf(0) to Inf(2) into TextBox0 to TextBox2. When TextBox1 reaches four
' characters, it looks up two names in dbSpr and fills TextBox0 and TextBox2 with them. The button
' replaces the stored row, updates Inf with the same uppercased values and closes.
Imports System.Data.OleDb
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim commandSendTo1 As New OleDbCommand
        commandSendTo1.Connection = dbZvit
        ' Every row is deleted first, so after the insert Info holds just this one row.
        commandSendTo1.CommandText = "DELETE FROM Info"
        commandSendTo1.ExecuteNonQuery()
        commandSendTo1.CommandText = "INSERT INTO Info VALUES (?, ?, ?)"
        ' OleDb binds "?" placeholders by position, so these three calls must keep the column
        ' order TextBox1, TextBox2, TextBox0.
        commandSendTo1.Parameters.AddWithValue("?", UCase(TextBox1.Text))
        commandSendTo1.Parameters.AddWithValue("?", UCase(TextBox2.Text))
        commandSendTo1.Parameters.AddWithValue("?", UCase(TextBox0.Text))
        commandSendTo1.ExecuteNonQuery()
        ' Inf is filled in TextBox0-to-2 order, unlike the insert, so that the next Load shows the
        ' same values.
        Inf(0) = UCase(TextBox0.Text)
        Inf(1) = UCase(TextBox1.Text)
        Inf(2) = UCase(TextBox2.Text)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Disposed only once closed, so that the forms its modal loop disabled are enabled again (under
    ''' Mono they are not when it is disposed inside the loop), and the next call makes it afresh.
    ''' </summary>
    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox0.Text = Inf(0)
        TextBox1.Text = Inf(1)
        TextBox2.Text = Inf(2)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The code is split into two two-character parts, e.g. "1234" gives "12" and "34".
        If TextBox1.TextLength = 4 Then
            Try
                ' The first two characters select the level-1 entry. Any exception here blanks
                ' TextBox0.
                Dim comand2 As New OleDbCommand("SELECT * FROM D_KATOTTG WHERE C_REGION=" & num(Mid(TextBox1.Text, 1, 2), 0) & " and N_LEVEL=1", dbSpr)
                Dim rdr As OleDbDataReader
                rdr = comand2.ExecuteReader()
                Try
                    If rdr.HasRows Then rdr.Read() : TextBox0.Text = UCase(rdr("NAME"))
                Finally
                    rdr.Close()
                End Try
            Catch ex As Exception : TextBox0.Text = ""
            End Try

            Try
                ' Both parts select the row. Any exception blanks TextBox2, and a query with no
                ' rows shows a not-found message instead.
                Dim comand As New OleDbCommand("SELECT * FROM D_RAJ_00 WHERE C_REG=" & num(Mid(TextBox1.Text, 1, 2), 0) & " and C_RAJ=" & num(Mid(TextBox1.Text, 3, 2), 0) & "", dbSpr)
                Dim rdr As OleDbDataReader
                rdr = comand.ExecuteReader()
                Try
                    If rdr.HasRows Then rdr.Read() : TextBox2.Text = UCase(rdr("NAME_STI_F")) Else TextBox2.Text = "ДПІ не знайдено в довіднику"
                Finally
                    rdr.Close()
                End Try
            Catch ex As Exception : TextBox2.Text = ""
            End Try
        End If
    End Sub
End Class
