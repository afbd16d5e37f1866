Imports Microsoft.Office.Interop.Excel
Imports System.IO

Public Class Login
    Private Sub Btn_loginexit_Click(sender As Object, e As EventArgs) Handles Btn_loginexit.Click
        Me.Close()
    End Sub

    Private Sub Btn_gotoregis_Click(sender As Object, e As EventArgs) Handles Btn_gotoregis.Click
        Register.Show()
        Me.Hide()
    End Sub

    Private Sub Btn_login_Click(sender As Object, e As EventArgs) Handles Btn_login.Click
        ' Username is checked before password, so only the first empty field is reported and Excel
        ' is never opened unless both fields are filled.
        If Login_username.Text = "" Then
            MsgBox("Input Username.")
        Else
            If Login_password.Text = "" Then
                MsgBox("Input Password.")
            Else
                Dim username As String = Login_username.Text
                Dim password As String = Login_password.Text

                ' The workbook is looked for next to the running executable, so login only works
                ' from the folder that holds the registration file.
                Dim filepath As String = Path.Combine(System.Windows.Forms.Application.StartupPath, "BSCS-1A DATABASE.xlsx")

                If Not File.Exists(filepath) Then
                    MessageBox.Show("There's no database. Register first.")
                    Return
                End If

                Dim xlApp As New Application
                xlApp.Visible = False
                Dim xlWorkbook As Workbook = xlApp.Workbooks.Open(filepath)
                Dim xlWorksheet As Worksheet = xlWorkbook.Sheets(1)

                Dim isValid As Boolean = False

                Try
                    ' Searches upward from the sheet's last row in column C to find the bottom
                    ' filled row. For example, if C2 to C6 hold data, lastrow is 6, and rows 2 to
                    ' 6 are scanned below the header row.
                    Dim lastrow As Integer = xlWorksheet.Cells(xlWorksheet.Rows.Count, 3).End(XlDirection.xlUp).Row

                    For i As Integer = 2 To lastrow
                        ' An empty cell gives Nothing, which Convert.ToString turns into an empty
                        ' string, so the comparison below never fails on a blank row.
                        Dim usercolsave As String = Convert.ToString(xlWorksheet.Cells(i, 4).Value)
                        Dim passcolsave As String = Convert.ToString(xlWorksheet.Cells(i, 5).Value)

                        ' The comparison is exact and case-sensitive, and the scan stops at the
                        ' first row where both columns match.
                        If usercolsave = username AndAlso passcolsave = password Then
                            isValid = True
                            Exit For
                        End If
                    Next
                Finally
                    ' This runs even if reading the sheet throws, and closes the workbook without
                    ' saving and quits Excel so no hidden instance is left running.
                    xlWorkbook.Close(False)
                    xlApp.Quit()
                End Try

                If isValid Then
                    MessageBox.Show("Login Successful!")
                    Login_success.Show()
                    Me.Hide()
                Else
                    MessageBox.Show("Wrong Username or Password!")
                End If
            End If
        End If
    End Sub

    Private Sub Btn_loginnew_Click(sender As Object, e As EventArgs) Handles Btn_loginnew.Click
        Login_username.Text = ""
        Login_password.Text = ""
    End Sub
End Class
