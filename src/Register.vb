Imports Microsoft.Office.Interop.Excel
Imports System.IO

Public Class Register
    Private Sub Btn_gotologin_Click(sender As Object, e As EventArgs) Handles Btn_gotologin.Click
        Login.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Fields are checked in form order and only the first empty one is reported; the workbook is
    ''' neither opened nor created until all five hold text, and no check against existing rows is
    ''' made, so a repeated ID or username becomes another row.
    ''' </summary>
    Private Sub Btn_register_Click(sender As Object, e As EventArgs) Handles Btn_register.Click
        If Regis_id.Text = "" Then
            MsgBox("Input ID.")
        ElseIf Regis_lastname.Text = "" Then
            MsgBox("Input Last Name.")
        ElseIf Regis_firstname.Text = "" Then
            MsgBox("Input First Name.")
        ElseIf Regis_username.Text = "" Then
            MsgBox("Input Username.")
        ElseIf Regis_password.Text = "" Then
            MsgBox("Input Password.")
        Else
            Dim filepath As String = Path.Combine(System.Windows.Forms.Application.StartupPath, "BSCS-1A DATABASE.xlsx")
            ' Taken before opening, since it picks Add or Open here and SaveAs or Save below.
            Dim isNew As Boolean = Not File.Exists(filepath)

            Dim xlApp As New Application
            xlApp.Visible = False
            Dim xlWorkbook As Workbook = If(isNew, xlApp.Workbooks.Add(), xlApp.Workbooks.Open(filepath))
            Dim xlWorksheet As Worksheet = xlWorkbook.Sheets(1)

            ' A new workbook gets the header row first.
            If isNew Then
                Dim headers() As String = {"ID", "Last Name", "First Name", "Username", "Password"}
                For col As Integer = 1 To 5
                    xlWorksheet.Cells(1, col).Value = headers(col - 1)
                Next
            End If

            ' The record goes into the row after the last used row of column 1.
            Dim newrow As Integer = xlWorksheet.Cells(xlWorksheet.Rows.Count, 1).End(XlDirection.xlUp).Row + 1
            ' With the header and two records in rows 1 to 3 the search above stops at row 3, so
            ' this record goes to row 4; in a new workbook it goes to row 2.
            Dim record() As String = {Regis_id.Text, Regis_lastname.Text, Regis_firstname.Text, Regis_username.Text, Regis_password.Text}
            For col As Integer = 1 To 5
                xlWorksheet.Cells(newrow, col).Value = record(col - 1)
            Next

            ' A workbook from Add has no file name, so only SaveAs can write it.
            If isNew Then
                xlWorkbook.SaveAs(filepath)
            Else
                xlWorkbook.Save()
            End If
            xlWorkbook.Close(False)
            xlApp.Quit()

            MessageBox.Show("Registration Successful!")
            ' Register is hidden rather than closed, so these are cleared for its next showing.
            Regis_id.Text = ""
            Regis_lastname.Text = ""
            Regis_firstname.Text = ""
            Regis_username.Text = ""
            Regis_password.Text = ""
            Login.Show()
            Me.Hide()
        End If
    End Sub
End Class
