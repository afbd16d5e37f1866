Imports System.IO

Public Class Login_success
    Private Sub Btn_logout_Click(sender As Object, e As EventArgs) Handles Btn_logout.Click
        Me.Close()
    End Sub

    Private Sub Btn_opendatabase_Click(sender As Object, e As EventArgs) Handles btn_opendatabase.Click
        ' The workbook is looked up in the folder of the running executable, the same location the
        ' display handler reads from.
        Dim excelFilePath As String = Path.Combine(Application.StartupPath, "BSCS-1A DATABASE.xlsx")
        If File.Exists(excelFilePath) Then
            Process.Start(excelFilePath)
        Else
            MessageBox.Show("There's No Database.")
        End If
    End Sub
    ''' <summary>
    ''' Reads the first worksheet through Excel automation, turns each row from 2 downward into
    ''' tab-separated text, and shows the result in Notepad.
    ''' </summary>
    Private Sub Btn_Displaydata_Click(sender As Object, e As EventArgs) Handles btn_Displaydata.Click
        Dim excelFilePath As String = Path.Combine(Application.StartupPath, "BSCS-1A DATABASE.xlsx")
        If Not File.Exists(excelFilePath) Then
            MessageBox.Show("The Excel file does not exist.")
            Return
        End If
        Dim excelApp As New Microsoft.Office.Interop.Excel.Application()
        Dim excelWorkbook As Microsoft.Office.Interop.Excel.Workbook = excelApp.Workbooks.Open(excelFilePath)
        Dim excelWorksheet As Microsoft.Office.Interop.Excel.Worksheet = CType(excelWorkbook.Sheets(1), Microsoft.Office.Interop.Excel.Worksheet)

        ' Jumps up from the sheet's bottom row in column A to the last non-empty cell. If only A1
        ' holds data, or column A is blank, the result is 1.
        Dim lastRow As Integer = excelWorksheet.Cells(excelWorksheet.Rows.Count, 1).End(Microsoft.Office.Interop.Excel.XlDirection.xlUp).Row
        ' On this early exit the workbook and Excel are shut down too, as they are after the loop.
        If lastRow = 1 Then
            MessageBox.Show("The Excel file does not contain any data.")
            excelWorkbook.Close()
            excelApp.Quit()
            Return
        End If
        Dim dataToDisplay As String = ""

        ' Row 1 is treated as a header and skipped.
        For i As Integer = 2 To lastRow
            ' Every column of the sheet is visited, so an empty cell still adds a tab and columns
            ' stay aligned. A row with values only in A and C yields A, tab, tab, C, then more
            ' tabs.
            For j As Integer = 1 To excelWorksheet.Columns.Count
                If excelWorksheet.Cells(i, j).Value IsNot Nothing Then
                    dataToDisplay &= excelWorksheet.Cells(i, j).Value.ToString() & vbTab
                Else
                    dataToDisplay &= vbTab
                End If
            Next
            dataToDisplay &= vbCrLf
        Next

        excelWorkbook.Close()
        excelApp.Quit()

        If Not String.IsNullOrEmpty(dataToDisplay) Then
            ' GetTempFileName creates a new empty file with a unique name, which is then
            ' overwritten with the text.
            Dim tempFilePath As String = IO.Path.GetTempFileName()
            IO.File.WriteAllText(tempFilePath, dataToDisplay)

            ' Open the text file in Notepad using Process.Start
            Process.Start("notepad.exe", tempFilePath)
        End If

    End Sub


    Private Sub Btn_displayrecords_Click(sender As Object, e As EventArgs) Handles btn_displayrecords.Click
        ' Hiding instead of closing keeps this form loaded while SeeRecords is shown.
        Hide()
        SeeRecords.Show()
    End Sub
End Class
