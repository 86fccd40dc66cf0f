' Drives the program's own Form1 and Form_AddItem against the test database (artlist_test.fdb),
' as a user would: show the form, type into its boxes, click its buttons.
<TestFixture>
Public Class Form1Tests
    ''' <summary>
    ''' Folder of the test run; the ini files are read and written here.
    ''' </summary>
    Private ReadOnly TestDirectory As String = TestContext.CurrentContext.TestDirectory
    ''' <summary>
    ''' The shipped connection string with its database file switched to the test database; Sql uses
    ''' it, and SetUp writes it as the program's ini.
    ''' </summary>
    Private TestConnection As String
    Private Main As Form1
    ' Closes every modal window that appears (message boxes, an unexpected dialog), after the
    ' test's DialogHandler has had Form_AddItem, so that no test hangs on one.
    Private WithEvents Watch As New Timer With {.Interval = 100}
    ''' <summary>
    ''' When Watch first saw each window. A window is handled only on that first tick, and the time
    ''' drives the 5 s limit.
    ''' </summary>
    Private Seen As New Dictionary(Of Form, Date)
    ''' <summary>
    ''' Titles of the windows in the order they appeared; tests compare it with the exact list of
    ''' dialogs expected.
    ''' </summary>
    Private Shown As New List(Of String)
    ''' <summary>
    ''' Fills Form_AddItem for the current test; while it is Nothing, that dialog is closed like any
    ''' other window.
    ''' </summary>
    Private DialogHandler As Action(Of Form_AddItem)

    <SetUp>
    Public Sub SetUp()
        Dim ini As String = IO.Path.Combine(TestDirectory, "test.ini")
        ' Form1 reads its connection from test.ini, so the program under test writes only to the
        ' test database.
        TestConnection = IO.File.ReadAllText(IO.Path.Combine(TestDirectory, "sqlconnection.ini")).Replace("artlist.fdb", "artlist_test.fdb")
        IO.File.WriteAllText(ini, TestConnection)
        Form1.FileSqlConnection = ini
        ' Each test starts from the same three rows; expected numbers rest on them, e.g. A1 at 5
        ' plus a booking of 3 gives 8.
        Sql("DELETE FROM ARTLIST1")
        Seed("A1", "Alpha", "R1", 5)
        Seed("A2", "Beta", "R2", 5)
        Seed("A3", "Gamma", "R3", 1)
        ' Per-test state is reset, so windows and titles from one test never count in the next.
        Seen.Clear()
        Shown.Clear()
        DialogHandler = Nothing
        Watch.Start()
    End Sub

    <TearDown>
    Public Sub TearDown()
        ' Watch stops before Main closes, so no tick acts on windows during teardown.
        Watch.Stop()
        If Main IsNot Nothing Then Main.Close()
        Main = Nothing
    End Sub

    Private Sub Watch_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watch.Tick
        ' A copy is iterated, because closing a form changes Application.OpenForms during the
        ' loop.
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf frm Is Form1 Then Continue For
            If Seen.ContainsKey(frm) Then
                ' A window still open after 5 s is closed, so that a broken dialog fails the test instead of hanging it.
                If Date.Now - Seen(frm) > TimeSpan.FromSeconds(5) Then frm.Close()
                Continue For
            End If
            Seen.Add(frm, Date.Now)
            Shown.Add(frm.Text)
            If TypeOf frm Is Form_AddItem AndAlso DialogHandler IsNot Nothing Then
                ' Run outside the tick, so that a message box that the handler opens is closed by a later tick.
                frm.BeginInvoke(Sub() DialogHandler(frm))
            Else
                ' Any other window is closed on the tick that first sees it, after its title is
                ' recorded.
                frm.Close()
            End If
        Next
    End Sub

    Private Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As Object
        Using con As New FbConnection(TestConnection)
            con.Open()
            Dim cmd As New FbCommand(text, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Sub Seed(ByVal artNo As String, ByVal text As String, ByVal location As String, ByVal value As Decimal)
        Sql("INSERT INTO ARTLIST1 (ArtNo, ArtText, ArtLocation, CurValue) VALUES (@p0, @p1, @p2, @p3)", artNo, text, location, value)
    End Sub

    Private Function Column(ByVal name As String, ByVal artNo As String) As Object
        ' The column name becomes part of the SQL text; the article number is bound, e.g.
        ' Column("CurValue", "A1") gives 5 after SetUp.
        Return Sql("SELECT " & name & " FROM ARTLIST1 WHERE ArtNo = @p0", artNo)
    End Function

    Private Function GridArtNos() As String()
        ' First cell of each grid row as a string, in grid order.
        Return Main.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ' Shows Form1 as the program starts it, and reads the list with the Read button.
    Private Sub StartAndRead()
        Main = New Form1()
        Main.Show()
        Main.Button1.PerformClick()
        ' Handles the messages that the click leaves queued before the test checks the form.
        Application.DoEvents()
    End Sub

    ' Clicks a button that opens a modal window, and returns when that window has closed.
    Private Sub ClickAndWait(ByVal item As ToolStripItem)
        item.PerformClick()
        Application.DoEvents()
    End Sub

    <Test>
    Public Sub Start_ShippedIniConnects_BrokenIniLeavesNoConnection()
        ' The shipped ini points at the live database; this start only checks that a connection is
        ' made.
        Form1.FileSqlConnection = IO.Path.Combine(TestDirectory, "sqlconnection.ini")
        Main = New Form1()
        Main.Show()
        StringAssert.StartsWith("Connected", Main.LabelSqlConnection.Text)
        Main.Close()

        Dim broken As String = IO.Path.Combine(TestDirectory, "broken.ini")
        ' Port 1 makes the connection fail; this relies on the shipped string containing
        ' "Port=3050".
        IO.File.WriteAllText(broken, TestConnection.Replace("Port=3050", "Port=1"))
        Form1.FileSqlConnection = broken
        Main = New Form1()
        Main.Show()
        Assert.AreEqual("NO Connection", Main.LabelSqlConnection.Text)
        ' Read then reports the failure in a message box and the program goes on.
        Main.Button1.PerformClick()
        ' Exactly one window, titled "Read", appeared, and nothing was listed.
        Assert.AreEqual({"Read"}, Shown.ToArray())
        Assert.AreEqual(0, Main.DataGridView1.Rows.Count)
    End Sub

    <Test>
    Public Sub Read_ListsRows_TextBoxFollowsNavigator()
        StartAndRead()
        Assert.AreEqual({"A1", "A2", "A3"}, GridArtNos())
        Assert.AreEqual("Alpha", Main.DataGridView1.Rows(0).Cells(1).Value)
        ' The text box follows the navigator's current row.
        Assert.AreEqual("A1", Main.TbArtNr1.Text)
        Main.BindingNavigatorMoveNextItem.PerformClick()
        Assert.AreEqual("A2", Main.TbArtNr1.Text)
        Main.BindingNavigatorMoveLastItem.PerformClick()
        Assert.AreEqual("A3", Main.TbArtNr1.Text)
        Assert.AreEqual("Gamma", Main.TbArtText1.Text)
    End Sub

    <Test>
    Public Sub Add_InsertsTheEntriesAndListsThem()
        StartAndRead()
        DialogHandler = Sub(dlg)
                            dlg.TbArtNo.Text = "B7"
                            dlg.TbArtText.Text = "Delta"
                            dlg.TbArtLocation.Text = "R7"
                            dlg.TbArtValue.Text = "7"
                            dlg.ButtonOK.PerformClick()
                        End Sub
        ClickAndWait(Main.BindingNavigatorAddNewItem)
        ' Only the dialog appeared, with no error box, so the insert succeeded.
        Assert.AreEqual({"Neuer Artikel"}, Shown.ToArray())
        Assert.AreEqual("Delta", Column("ArtText", "B7"))
        Assert.AreEqual("R7", Column("ArtLocation", "B7"))
        ' The typed "7" is stored as the Decimal 7.
        Assert.AreEqual(7D, Column("CurValue", "B7"))
        ' B7 appears last in the grid.
        Assert.AreEqual({"A1", "A2", "A3", "B7"}, GridArtNos())
    End Sub

    <Test>
    Public Sub Add_ExistingArtNo_ShowsTheErrorAndInsertsNothing()
        StartAndRead()
        DialogHandler = Sub(dlg)
                            dlg.TbArtNo.Text = "A1"
                            dlg.TbArtText.Text = "Other"
                            dlg.ButtonOK.PerformClick()
                            ' The dialog stays open after the error; Cancel closes it.
                            dlg.ButtonCancel.PerformClick()
                        End Sub
        ClickAndWait(Main.BindingNavigatorAddNewItem)
        ' "Add Item" is the title of the error box from ButtonOK_Click, so the insert failed.
        Assert.AreEqual({"Neuer Artikel", "Add Item"}, Shown.ToArray())
        Assert.AreEqual("Alpha", Column("ArtText", "A1"))
        ' Still only the three seeded rows.
        Assert.AreEqual(3, Sql("SELECT COUNT(*) FROM ARTLIST1"))
    End Sub

    <Test>
    Public Sub Add_AtTheDemoLimit_OpensNoDialog()
        ' Adds A4 up to MAX_ITEM_COUNT, so with A1 to A3 the table holds exactly MAX_ITEM_COUNT
        ' rows.
        For i As Integer = 4 To Form1.MAX_ITEM_COUNT
            Seed("A" & i, "Item", "R", 0)
        Next
        StartAndRead()
        ' Would click OK if the dialog opened; Shown proves that it did not.
        DialogHandler = Sub(dlg) dlg.ButtonOK.PerformClick()
        ClickAndWait(Main.BindingNavigatorAddNewItem)
        Assert.AreEqual({"Sorry! Demo Version am Limit!"}, Shown.ToArray())
        Assert.AreEqual(Form1.MAX_ITEM_COUNT, Sql("SELECT COUNT(*) FROM ARTLIST1"))
    End Sub

    <Test>
    Public Sub Edit_GridTextAndUpdatedLocation_ReachTheDatabase()
        StartAndRead()
        Dim grid As DataGridView = Main.DataGridView1
        ' Row 1 is A2, and cell 1 is its text.
        grid.CurrentCell = grid.Rows(1).Cells(1)
        grid.BeginEdit(True)
        grid.EditingControl.Text = "Beta neu"
        ' Ending the edit must write the text to the database with no further click.
        grid.EndEdit()
        Assert.AreEqual("Beta neu", Column("ArtText", "A2"))

        ' Focus enters and leaves the box as a user's would, so its new value is validated before
        ' Button4 is clicked.
        Main.TbLoc1.Focus()
        Main.TbLoc1.Text = "R9"
        Main.Button4.Focus()
        Main.Button4.PerformClick()
        Assert.AreEqual("R9", Column("ArtLocation", "A2"))
        ' A1 is unchanged, so only the current row was updated.
        Assert.AreEqual("R1", Column("ArtLocation", "A1"))
    End Sub

    <Test>
    Public Sub Stock_PlusAndMinusBook_UnparsableEntryOrNoRowChangesNothing()
        ' Before Read there is no current row: + and - book nothing.
        Main = New Form1()
        Main.Show()
        Main.TbAbgangZugang.Text = "3"
        Main.Button2.PerformClick()
        Main.Button3.PerformClick()
        Main.Button1.PerformClick()
        Application.DoEvents()
        Main.TbAbgangZugang.Text = "3"
        Main.Button2.PerformClick()
        ' 5 + 3 = 8: only the booking after Read reached A1; the two before it booked nothing.
        Assert.AreEqual(8D, Column("CurValue", "A1"))
        ' A successful booking clears the entry box.
        Assert.AreEqual("", Main.TbAbgangZugang.Text)

        Main.BindingNavigatorMoveNextItem.PerformClick()
        Main.TbAbgangZugang.Text = "3"
        Main.Button3.PerformClick()
        ' A2 was 5; minus 3 gives 2.
        Assert.AreEqual(2D, Column("CurValue", "A2"))

        Main.TbAbgangZugang.Text = "drei"
        Main.Button2.PerformClick()
        Main.Button3.PerformClick()
        ' The unparsable entry booked neither way, kept its text and opened no message box.
        Assert.AreEqual(2D, Column("CurValue", "A2"))
        Assert.AreEqual("drei", Main.TbAbgangZugang.Text)
        Assert.IsEmpty(Shown)
    End Sub

    <Test>
    Public Sub Delete_RemovesExactlyTheCurrentArticle()
        StartAndRead()
        Main.BindingNavigatorMoveNextItem.PerformClick()
        Main.BindingNavigatorDeleteItem.PerformClick()
        Application.DoEvents()
        ' A2 is gone, and only A2, as the total of 2 shows.
        Assert.AreEqual(0, Sql("SELECT COUNT(*) FROM ARTLIST1 WHERE ArtNo = @p0", "A2"))
        Assert.AreEqual(2, Sql("SELECT COUNT(*) FROM ARTLIST1"))
        Assert.AreEqual({"A1", "A3"}, GridArtNos())
    End Sub
End Class
