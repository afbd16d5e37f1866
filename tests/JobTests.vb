Imports System.IO
Imports System.Reflection
Imports ClosedXML.Excel

' Each job of the program, driven through My.Forms' default instances, their buttons and the workbook beside the executable.
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' The same path Register writes to, so the tests read exactly the file the forms create.
    ''' </summary>
    Private ReadOnly Database As String = Path.Combine(System.Windows.Forms.Application.StartupPath, "BSCS-1A DATABASE.xlsx")
    Private ReadOnly Forms As Program_Exercise.My.MyProject.MyForms = Program_Exercise.My.MyProject.Forms

    Public Sub New()
        ' Every test starts with no workbook, which the no-database messages and the
        ' header-on-first-registration check depend on.
        File.Delete(Database)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(Database)
        ' Setting a My.Forms default instance to Nothing disposes it, so the next test's first
        ' access builds fresh forms with empty fields.
        Forms.Login = Nothing
        Forms.Register = Nothing
        Forms.Login_success = Nothing
        Forms.SeeRecords = Nothing
    End Sub

    ' Clicks the button and closes each message box that the click shows; returns their texts.
    Private Function Click(button As Button) As List(Of String)
        Dim texts As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread; a message box runs its own modal loop, so
        ' ticks still arrive while PerformClick is blocked, and each tick closes the boxes open at
        ' that moment.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In System.Windows.Forms.Application.OpenForms.OfType(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible).ToList()
                                       ' The text is read by reflection from the message box
                                       ' form's private msgbox_text field.
                                       texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        button.PerformClick()
        ' Disposed once PerformClick returns, so boxes from later clicks are not caught; a click
        ' that shows no box yields an empty list.
        timer.Dispose()
        Return texts
    End Function

    ''' <summary>
    ''' Enters through Login's register button as a user would; fields must hold five entries in
    ''' form order, and a whole array may be passed, as the empty-field test does.
    ''' </summary>
    Private Function RegisterStudent(ParamArray fields() As String) As List(Of String)
        Forms.Login.Show()
        Forms.Login.Btn_gotoregis.PerformClick()
        Dim boxes() As TextBox = {Forms.Register.Regis_id, Forms.Register.Regis_lastname, Forms.Register.Regis_firstname, Forms.Register.Regis_username, Forms.Register.Regis_password}
        For i As Integer = 0 To 4
            boxes(i).Text = fields(i)
        Next
        Return Click(Forms.Register.Btn_register)
    End Function

    Private Function LogIn(username As String, password As String) As List(Of String)
        ' Shown first because a registration or an earlier login may have left Login hidden.
        Forms.Login.Show()
        Forms.Login.Login_username.Text = username
        Forms.Login.Login_password.Text = password
        Return Click(Forms.Login.Btn_login)
    End Function

    ' Two registered students, the first one logged in.
    Private Sub LoggedIn()
        RegisterStudent("1", "Cruz", "Juan", "juan", "pw1")
        RegisterStudent("2", "Santos", "Maria", "maria", "pw2")
        LogIn("juan", "pw1")
    End Sub

    ' A row edited outside the program, above row 3: only its Last Name and First Name cells are filled.
    Private Sub InsertRowWithBlanks()
        Using book As New XLWorkbook(Database)
            ' With only juan registered, rows 1 and 2 hold the header and his record, so the new
            ' row becomes row 3 after him; with two students it pushes maria from row 3 to row 4.
            Dim row As IXLRow = book.Worksheet(1).Row(3).InsertRowsAbove(1).First()
            row.Cell(2).SetValue("Reyes")
            row.Cell(3).SetValue("Ana")
            book.Save()
        End Using
    End Sub

    Private Function ListedRows() As IEnumerable(Of String)
        ' Each ListView row becomes its subitems' texts joined by a bar, so an empty cell shows as
        ' nothing between two bars.
        Return Forms.SeeRecords.lv_data.Items.Cast(Of ListViewItem).Select(Function(item) String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(cell) cell.Text)))
    End Function

    <Fact>
    Public Sub Start_OpensLogin_AndExitEndsTheProgram()
        Dim shown As Form = Nothing
        Dim ticks As Integer = 0
        ' The first tick, once Main's message loop runs, records the one visible form and clicks
        ' exit; if that ends the program, Main returns and no second tick comes, otherwise the
        ' second tick stops the loop so the test cannot hang, and ticks of 2 fails the check.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   ticks += 1
                                   If ticks = 1 Then
                                       shown = System.Windows.Forms.Application.OpenForms.OfType(Of Form).Single(Function(f) f.Visible)
                                       Forms.Login.Btn_loginexit.PerformClick()
                                   Else
                                       System.Windows.Forms.Application.Exit()
                                   End If
                               End Sub
        timer.Start()
        Program_Exercise.My.MyApplication.Main(New String() {})
        timer.Dispose()
        Assert.IsType(Of Program_Exercise.Login)(shown)
        Assert.Equal(1, ticks)
    End Sub

    <Fact>
    Public Sub Register_AppendsEachStudentUnderTheHeader_AndTheyLogIn()
        Assert.Equal({"Registration Successful!"}, RegisterStudent("1", "Cruz", "Juan", "juan", "pw1"))
        Assert.True(Forms.Login.Visible)
        RegisterStudent("2", "Santos", "Maria", "maria", "pw2")
        Using book As New XLWorkbook(Database)
            ' RangeUsed starts at the header, so this checks that the header is written once, on
            ' the first registration, and that each record follows in order.
            Assert.Equal({"ID|Last Name|First Name|Username|Password", "1|Cruz|Juan|juan|pw1", "2|Santos|Maria|maria|pw2"},
                         book.Worksheet(1).RangeUsed().Rows().Select(Function(row) String.Join("|", row.Cells().Select(Function(cell) cell.GetString()))))
        End Using
        Assert.Equal({"Login Successful!"}, LogIn("maria", "pw2"))
        Assert.True(Forms.Login_success.Visible)
        Assert.False(Forms.Login.Visible)
    End Sub

    <Fact>
    Public Sub Register_WithAnEmptyField_SaysWhich_AndWritesNothing()
        Dim messages() As String = {"Input ID.", "Input Last Name.", "Input First Name.", "Input Username.", "Input Password."}
        For blank As Integer = 0 To 4
            ' Each pass blanks one field; because the checks run in form order, only that field's
            ' message shows.
            Dim fields() As String = {"1", "Cruz", "Juan", "juan", "pw1"}
            fields(blank) = ""
            Assert.Equal({messages(blank)}, RegisterStudent(fields))
        Next
        ' No pass reached the workbook code, so the file was never created.
        Assert.False(File.Exists(Database))
    End Sub

    <Fact>
    Public Sub RegisterButton_OpensRegister_AndBackReturnsToLogin()
        ' Each button hides the form it sits on and shows the other one.
        Forms.Login.Show()
        Forms.Login.Btn_gotoregis.PerformClick()
        Assert.True(Forms.Register.Visible)
        Assert.False(Forms.Login.Visible)
        Forms.Register.Btn_gotologin.PerformClick()
        Assert.True(Forms.Login.Visible)
        Assert.False(Forms.Register.Visible)
    End Sub

    <Fact>
    Public Sub Login_SaysWhatIsMissingOrWrong()
        Assert.Equal({"Input Username."}, LogIn("", "pw1"))
        Assert.Equal({"Input Password."}, LogIn("juan", ""))
        ' Before any registration there is no file, so this message comes before any credential
        ' check.
        Assert.Equal({"There's no database. Register first."}, LogIn("juan", "pw1"))
        RegisterStudent("1", "Cruz", "Juan", "juan", "pw1")
        ' Adds a row with blank ID, username and password after juan's, so the wrong-password
        ' search must pass over empty cells.
        InsertRowWithBlanks()
        Assert.Equal({"Wrong Username or Password!"}, LogIn("juan", "pw2"))
        Assert.False(Forms.Login_success.Visible)
        ' A multiline box shows its text in clear, whatever its PasswordChar.
        Assert.False(Forms.Login.Login_password.Multiline)
    End Sub

    <Fact>
    Public Sub New_ClearsBothFields()
        Forms.Login.Show()
        Forms.Login.Login_username.Text = "juan"
        Forms.Login.Login_password.Text = "pw1"
        Forms.Login.Btn_loginnew.PerformClick()
        Assert.Equal("", Forms.Login.Login_username.Text & Forms.Login.Login_password.Text)
    End Sub

    <Fact>
    Public Sub LogOut_ClosesTheWindow()
        LoggedIn()
        Dim window As Form = Forms.Login_success
        Forms.Login_success.Btn_logout.PerformClick()
        ' Log out disposes the window rather than hiding it.
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub DisplayData_HandsTheDataRowsToNotepad()
        LoggedIn()
        ' Display data hands its text to Notepad through a new temp file; comparing the tmp*
        ' listing before and after the click finds that file.
        Dim before() As String = Directory.GetFiles(Path.GetTempPath(), "tmp*")
        Assert.Empty(Click(Forms.Login_success.btn_Displaydata))
        Dim handed As String = Directory.GetFiles(Path.GetTempPath(), "tmp*").Except(before).Single()
        ' The header row is left out, and each data line carries 16,384 tabs, one per column of
        ' the full-width sheet: 4 between the five values plus these 16,380.
        Dim rest As String = New String(CChar(vbTab), 16380) & vbCrLf
        Assert.Equal("1" & vbTab & "Cruz" & vbTab & "Juan" & vbTab & "juan" & vbTab & "pw1" & rest &
                     "2" & vbTab & "Santos" & vbTab & "Maria" & vbTab & "maria" & vbTab & "pw2" & rest, File.ReadAllText(handed))
        File.Delete(handed)
    End Sub

    ' OPEN DATABASE hands the workbook to the system, which Mono cannot do: only its no-workbook branch runs here.
    <Fact>
    Public Sub LoginSuccess_WithoutData_SaysSo()
        LoggedIn()
        Using book As New XLWorkbook(Database)
            ' Removing rows 2 and 3 leaves only the header, which counts as no data.
            book.Worksheet(1).Rows(2, 3).Delete()
            book.Save()
        End Using
        Assert.Equal({"The Excel file does not contain any data."}, Click(Forms.Login_success.btn_Displaydata))
        File.Delete(Database)
        Assert.Equal({"There's No Database."}, Click(Forms.Login_success.btn_opendatabase))
        Assert.Equal({"The Excel file does not exist."}, Click(Forms.Login_success.btn_Displaydata))
        ' Display records reports the missing file twice within one click.
        Assert.Equal({"There is No Database.", "There is No Database."}, Click(Forms.Login_success.btn_displayrecords))
    End Sub

    <Fact>
    Public Sub DisplayRecords_ListsTheWorkbookRows_AndTheirIds()
        LoggedIn()
        InsertRowWithBlanks()
        Assert.Empty(Click(Forms.Login_success.btn_displayrecords))
        Assert.True(Forms.SeeRecords.Visible)
        ' The blank-ID row is listed at its sheet position, between the two students, with empty
        ' texts for its blank cells.
        Assert.Equal({"1|Cruz|Juan|juan|pw1", "|Reyes|Ana||", "2|Santos|Maria|maria|pw2"}, ListedRows())
        ' The pick list holds column 1 of each data row, the empty ID included.
        Assert.Equal({"1", "", "2"}, Forms.SeeRecords.Cmbrowpick.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub Find_ShowsThePickedRow_OrAnErrorWhenNothingIsPicked()
        LoggedIn()
        InsertRowWithBlanks()
        Click(Forms.Login_success.btn_displayrecords)
        ' With nothing picked, Find shows one message beginning with ERROR: instead of a row.
        Assert.StartsWith("ERROR: ", Click(Forms.SeeRecords.Btn_findrow).Single())
        ' Index 2 is the third ID, 2, so maria's row is listed alone.
        Forms.SeeRecords.Cmbrowpick.SelectedIndex = 2
        Assert.Empty(Click(Forms.SeeRecords.Btn_findrow))
        Assert.Equal({"2|Santos|Maria|maria|pw2"}, ListedRows())
        ' Index 1 is the empty ID, and the inserted row is still found and shown alone.
        Forms.SeeRecords.Cmbrowpick.SelectedIndex = 1
        Assert.Empty(Click(Forms.SeeRecords.Btn_findrow))
        Assert.Equal({"|Reyes|Ana||"}, ListedRows())
    End Sub

    <Fact>
    Public Sub Summary_ListsEveryDataRow()
        LoggedIn()
        InsertRowWithBlanks()
        Click(Forms.Login_success.btn_displayrecords)
        ' Summary lists every data row without the header, the blank-ID row included.
        Assert.Empty(Click(Forms.SeeRecords.Btn_summary))
        Assert.Equal({"1|Cruz|Juan|juan|pw1", "|Reyes|Ana||", "2|Santos|Maria|maria|pw2"}, ListedRows())
    End Sub
End Class
