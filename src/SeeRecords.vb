Imports System.IO
Imports System.Runtime.InteropServices ' || FOR EXCEL INTEROP
Imports Microsoft.Office.Interop.Excel 'EXCEL INTEROP 
Public Class SeeRecords
    Private Sub SeeRecords_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The five columns are added before LoadDataFromExcel runs, so each row's ID text and its
        ' four sub-items land under ID, Last Name, First Name, Username and Password in that
        ' order.
        lv_data.Columns.Add("ID", 150, HorizontalAlignment.Center)
        lv_data.Columns.Add("Last Name", 180, HorizontalAlignment.Center)
        lv_data.Columns.Add("First Name", 180, HorizontalAlignment.Center)
        lv_data.Columns.Add("Username", 180, HorizontalAlignment.Center)
        lv_data.Columns.Add("Password", 180, HorizontalAlignment.Center)
        ' Fills the list view using its own hidden Excel instance, which it opens and releases.
        ' The code below then starts a second instance to fill the ID combo box.
        LoadDataFromExcel()
        Dim Excel As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim db As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim WS As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            ' The workbook path is resolved against the executable's folder, so the file must sit
            ' beside the program. Every handler in the class builds the same path.
            Dim File As String = System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "BSCS-1A DATABASE.xlsx")
            Excel = New Microsoft.Office.Interop.Excel.Application
            ' Excel runs hidden but is still a separate process. Only Quit and the COM releases in
            ' Finally let it end.
            Excel.Visible = False
            If System.IO.File.Exists(File) Then
                db = Excel.Workbooks.Open(File)
                WS = db.ActiveSheet

                Dim usedRange As Microsoft.Office.Interop.Excel.Range = WS.UsedRange
                ' Row 1 is treated as headers, so reading starts at row 2. UsedRange.Rows.Count
                ' counts the rows of the used block, and Cells indexes from its top-left cell, so
                ' these numbers match sheet rows only when the block starts in row 1.
                For row As Integer = 2 To usedRange.Rows.Count
                    ' Assuming the ID is in column 1
                    Cmbrowpick.Items.Add(Convert.ToString(usedRange.Cells(row, 1).Value))
                Next

                ' Close(False) discards any changes without a prompt, and Quit shuts the hidden
                ' instance. Both are skipped if reading throws, which leaves only the releases in
                ' Finally.
                db.Close(False)
                Excel.Quit()
            Else
                MessageBox.Show("There is No Database.")
            End If
        Catch ex As Exception
            MessageBox.Show("ERROR: " & ex.Message)
        Finally
            ' Objects are released from worksheet to application, each child before its owner.
            ' This runs whether the file was missing, read normally, or an error occurred.
            ReleaseObject(WS)
            ReleaseObject(db)
            ReleaseObject(Excel)
        End Try
    End Sub
    Private Sub LoadDataFromExcel()
        Dim Excel As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim db As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim WS As Microsoft.Office.Interop.Excel.Worksheet = Nothing

        Try
            Dim File As String = System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "BSCS-1A DATABASE.xlsx")
            Excel = New Microsoft.Office.Interop.Excel.Application
            Excel.Visible = False

            If System.IO.File.Exists(File) Then
                db = Excel.Workbooks.Open(File)
                WS = db.ActiveSheet

                ' Jumps upward in column A from the sheet's last row to the last non-blank ID.
                ' Example: IDs in A2:A11 give lastRow 11, so rows 2 to 11 become ten list items.
                ' If column A is empty below the header, lastRow is 1 and the loop does not run.
                Dim lastRow As Integer = WS.Cells(WS.Rows.Count, 1).End(Microsoft.Office.Interop.Excel.XlDirection.xlUp).Row

                For i As Integer = 2 To lastRow
                    ' Convert.ToString turns an empty cell's Nothing into an empty string, so
                    ' blank cells show as empty sub-items.
                    Dim listItem As New ListViewItem(Convert.ToString(WS.Cells(i, 1).Value))
                    listItem.SubItems.Add(Convert.ToString(WS.Cells(i, 2).Value))
                    listItem.SubItems.Add(Convert.ToString(WS.Cells(i, 3).Value))
                    listItem.SubItems.Add(Convert.ToString(WS.Cells(i, 4).Value))
                    listItem.SubItems.Add(Convert.ToString(WS.Cells(i, 5).Value))
                    lv_data.Items.Add(listItem)
                Next
                db.Close(False)
                Excel.Quit()


            Else
                MsgBox("There is No Database.")
            End If
        Catch ex As Exception
            MsgBox("ERROR: " & ex.Message)
        Finally
            ReleaseObject(WS)
            ReleaseObject(db)
            ReleaseObject(Excel)
        End Try
    End Sub

    ''' <summary>
    ''' Decrements the COM wrapper's reference count for one Excel object and then forces a garbage
    ''' collection. Nothing is skipped, and any error from the release is swallowed, so the
    ''' remaining calls in a Finally block still run.
    ''' </summary>
    Private Sub ReleaseObject(ByVal obj As Object)
        Try
            If Not obj Is Nothing Then
                Marshal.ReleaseComObject(obj)
                obj = Nothing
            End If
        Catch ex As Exception
            obj = Nothing
        Finally
            ' Runs on every call, even for Nothing, so each cleanup block triggers three
            ' collections.
            GC.Collect()
        End Try
    End Sub


    Private Sub Btn_findrow_Click(sender As Object, e As EventArgs) Handles Btn_findrow.Click ' Option 1: FIND : BASED YUNG SA PINALI SA COMBO BOX
        ' The view is emptied first so that the result shows only the matched row, or nothing if
        ' no ID matches.
        lv_data.Items.Clear()
        Dim Excel As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim db As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim WS As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            ' With nothing selected in the combo box, SelectedItem is Nothing and this line
            ' throws. The Catch then shows the error, and Excel is never started.
            Dim pickedLRN As String = Cmbrowpick.SelectedItem.ToString()
            Dim File As String = System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "BSCS-1A DATABASE.xlsx")
            Excel = New Microsoft.Office.Interop.Excel.Application
            Excel.Visible = False
            If System.IO.File.Exists(File) Then
                db = Excel.Workbooks.Open(File)
                WS = db.ActiveSheet

                Dim usedRange As Microsoft.Office.Interop.Excel.Range = WS.UsedRange

                ' Starts at row 1, so the header row is compared too. The comparison between the
                ' cell value and the picked text is late-bound. Exit For stops at the first match,
                ' so only the first of any duplicate IDs is shown.
                For row As Integer = 1 To usedRange.Rows.Count
                    If usedRange.Cells(row, 1).Value = pickedLRN Then
                        Dim listItem As New ListViewItem(pickedLRN)
                        ' Copies every remaining column of the used block, so the number of
                        ' sub-items follows the sheet's width rather than the five columns added
                        ' at load.
                        For col As Integer = 2 To usedRange.Columns.Count

                            listItem.SubItems.Add(Convert.ToString(usedRange.Cells(row, col).Value))
                        Next
                        lv_data.Items.Add(listItem)
                        Exit For
                    End If

                Next
                db.Close(False)
                Excel.Quit()
            Else
                MessageBox.Show("No Database.")
            End If
        Catch ex As Exception
            MessageBox.Show("ERROR: " & ex.Message)
        Finally
            ReleaseObject(WS)
            ReleaseObject(db)
            ReleaseObject(Excel)
        End Try
    End Sub

    Private Sub Btn_summary_Click(sender As Object, e As EventArgs) Handles Btn_summary.Click ' Option 3: SUMMMARY
        ' Clears any find result and reloads every record using the same last-row scan as
        ' LoadDataFromExcel, which brings back the full list.
        lv_data.Items.Clear()
        Dim Excel As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim db As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim WS As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            Dim File As String = System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "BSCS-1A DATABASE.xlsx")
            Excel = New Microsoft.Office.Interop.Excel.Application
            Excel.Visible = False

            If System.IO.File.Exists(File) Then
                db = Excel.Workbooks.Open(File)
                WS = db.ActiveSheet

                Dim lastRow As Integer = WS.Cells(WS.Rows.Count, 1).End(Microsoft.Office.Interop.Excel.XlDirection.xlUp).Row

                For i As Integer = 2 To lastRow
                    Dim listItem As New ListViewItem(Convert.ToString(WS.Cells(i, 1).Value))
                    listItem.SubItems.Add(Convert.ToString(WS.Cells(i, 2).Value))
                    listItem.SubItems.Add(Convert.ToString(WS.Cells(i, 3).Value))
                    listItem.SubItems.Add(Convert.ToString(WS.Cells(i, 4).Value))
                    listItem.SubItems.Add(Convert.ToString(WS.Cells(i, 5).Value))
                    lv_data.Items.Add(listItem)
                Next
                db.Close(False)
                Excel.Quit()


            Else
                MsgBox("There is No Database.")
            End If
        Catch ex As Exception
            MsgBox("ERROR: " & ex.Message)
        Finally
            ReleaseObject(WS)
            ReleaseObject(db)
            ReleaseObject(Excel)
        End Try
    End Sub

End Class
