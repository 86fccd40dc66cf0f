''' <summary>
''' Manages a stock list of articles held in a Firebird table through a grid, a binding navigator
''' and detail text boxes. On load it reads the connection string from a file and test-opens a
''' connection. Every read, update and delete then opens its own short-lived connection from that
''' shared string. Changes go straight to the database for the current row, and adds or deletes are
''' followed by a full reload so the grid matches the table. Button1 must be pressed to load the
''' first data, because loading the form does not read rows.
''' </summary>
Public Class Form1
    Public Shared SqlConnectionString As String
    ''' <summary>
    ''' The add handler compares this against the number of rows currently loaded, so the check only
    ''' holds once the table has been read.
    ''' </summary>
    Public Const MAX_ITEM_COUNT As Integer = 10
    Public Shared vbESC As Char = ChrW(27)
    ''' <summary>
    ''' This is a relative path, so it is resolved against the process working directory.
    ''' </summary>
    Public Shared FileSqlConnection As String = "sqlconnection.ini"
    ''' <summary>
    ''' The table name is concatenated into every SQL string, because identifiers cannot be passed
    ''' as parameters.
    ''' </summary>
    Public Shared SqlTabelleStamm As String = "ARTLIST1"

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call BuildSQLConnection()

    End Sub

    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SQL_Read_Complete()
    End Sub

    Public Shared ArtNo As String
    Public Shared ArtText As String
    Public Shared ArtLocation As String
    Public Shared ArtValue As String

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' With 10 rows loaded the message is shown, and with 9 rows the add dialog opens.
        If BindingSource1.Count >= MAX_ITEM_COUNT Then
            MessageBox.Show("Demoversion am Limit. Max Datensätze: " + MAX_ITEM_COUNT.ToString, "Sorry! Demo Version am Limit!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Else
            Dim frm As New Form_AddItem()
            frm.ShowDialog()
            ' Reloads after the modal dialog closes, whether or not a row was added, so any new
            ' row appears.
            SQL_Read_Complete()
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim dr As Data.DataRowView
        Dim ArtNo_Destroy As String
        Try
            dr = BindingSource1.Current
            ArtNo_Destroy = dr.Item("ArtNo")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Item", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
        SQL_Delete_Item(ArtNo_Destroy)
        ' Reloads so the removed row disappears from the grid and the navigator.
        SQL_Read_Complete()

    End Sub


    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit

        ' Each finished cell edit writes the current row back at once.
        SQL_Update_DRV()
    End Sub

    Private Sub BindingSource1_DataSourceChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingSource1.DataSourceChanged
        ' Binds the detail boxes to the current row, so they follow navigation in the grid.
        TbArtNr1.DataBindings.Add(New Binding("Text", BindingSource1, "ArtNo"))
        TbArtText1.DataBindings.Add(New Binding("Text", BindingSource1, "ArtText"))
        TbLoc1.DataBindings.Add(New Binding("Text", BindingSource1, "ArtLocation"))
        TbValue1.DataBindings.Add(New Binding("Text", BindingSource1, "CurValue"))

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Commits pending text-box edits into the row before SQL_Update_DRV reads its values.
        BindingSource1.EndEdit()
        SQL_Update_DRV()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim dv As DataRowView
        dv = BindingSource1.Current
        If dv Is Nothing Then Exit Sub
        Dim value As Decimal
        Dim zugang As Decimal
        Try
            ' A current value that cannot be parsed counts as 0, so the entry becomes the new
            ' value.
            value = Decimal.Parse(dv.Item("CurValue"))
        Catch ex As Exception
            value = 0.0

        End Try
        Try
            zugang = Decimal.Parse(TbAbgangZugang.Text)
            TbAbgangZugang.Text = ""
        Catch ex As Exception

            ' An unparseable entry leaves the row and the text box unchanged and skips the update.
            Exit Sub
        End Try
        ' For example, a current value of 5 and an entry of 3 give 8.
        value = value + zugang

        dv.Item("CurValue") = value
        BindingSource1.EndEdit()
        SQL_Update_DRV()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim dv As DataRowView
        dv = BindingSource1.Current
        If dv Is Nothing Then Exit Sub
        Dim value As Decimal
        Dim abgang As Decimal
        Try
            value = Decimal.Parse(dv.Item("CurValue"))
        Catch ex As Exception
            value = 0.0

        End Try
        Try
            abgang = Decimal.Parse(TbAbgangZugang.Text)
            TbAbgangZugang.Text = ""
        Catch ex As Exception

            Exit Sub
        End Try
        ' There is no lower bound, so 5 minus 7 stores -2.
        value = value - abgang
        dv.Item("CurValue") = value
        BindingSource1.EndEdit()
        SQL_Update_DRV()
    End Sub


    Private Sub BuildSQLConnection()
        Try
            ' Trimming drops the trailing newline a text file usually has, which would otherwise
            ' end up in the connection string.
            SqlConnectionString = IO.File.ReadAllText(FileSqlConnection).Trim()
            Using con As New FbConnection(SqlConnectionString)
                con.Open()
                LabelSqlConnection.Text = "Connected: " + con.Database
            End Using
        Catch ex As Exception
            ' A missing file or a refused connection leaves "NO Connection"; the window opens anyway.
        End Try
    End Sub

    Public Sub SQL_Read_Complete()
        Try
            ' The adapter opens and closes its own connection from the string.
            Using da As New FbDataAdapter("SELECT ArtNo, ArtText, ArtLocation, CurValue FROM " + SqlTabelleStamm, SqlConnectionString)
                ' Clearing first keeps Fill from appending a second copy of each row.
                DataTable1.Clear()
                da.Fill(DataTable1)
            End Using
            BindingSource1.DataSource = DataTable1
            ' Mono's DataGridView maps its columns to the data only when its own DataSource is set.
            DataGridView1.DataSource = Nothing
            DataGridView1.DataSource = BindingSource1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Read", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Public Sub SQL_Update_DRV()
        Try
            ' If nothing is selected, reading the row throws and the error is shown in the message
            ' box below.
            Dim drv As DataRowView = BindingSource1.Current
            Using con As New FbConnection(SqlConnectionString)
                con.Open()
                ' ArtNo only selects the row and is never written, so the other three columns are
                ' the only ones changed.
                Dim cmd As New FbCommand("UPDATE " + SqlTabelleStamm + " SET ArtText = @ArtText, ArtLocation = @ArtLocation, CurValue = @CurValue WHERE ArtNo = @ArtNo", con)
                cmd.Parameters.AddWithValue("@ArtText", drv.Item("ArtText"))
                cmd.Parameters.AddWithValue("@ArtLocation", drv.Item("ArtLocation"))
                cmd.Parameters.AddWithValue("@CurValue", drv.Item("CurValue"))
                cmd.Parameters.AddWithValue("@ArtNo", drv.Item("ArtNo"))
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Item", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Public Sub SQL_Delete_Item(ByVal ArtNo As String)
        Try
            Using con As New FbConnection(SqlConnectionString)
                con.Open()
                ' The key is passed as a parameter, so its text is never spliced into the SQL.
                Dim cmd As New FbCommand("DELETE FROM " + SqlTabelleStamm + " WHERE ArtNo = @ArtNo", con)
                cmd.Parameters.AddWithValue("@ArtNo", ArtNo)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Item", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

End Class
