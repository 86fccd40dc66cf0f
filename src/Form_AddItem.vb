''' <summary>
''' Copies the dialog's four text boxes into Form1's Art fields, parses the stock text as a Decimal
''' and inserts one row, with all values as parameters, into the table Form1 names, over a new
''' connection. Form1's fields are set before the insert, so they hold the typed text even when the
''' insert fails. On success the dialog closes; on any error it shows the message.
''' </summary>
Public Class Form_AddItem

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Form1.ArtNo = TbArtNo.Text
        Form1.ArtText = TbArtText.Text
        Form1.ArtLocation = TbArtLocation.Text
        Form1.ArtValue = TbArtValue.Text
        Dim value As Decimal
        Try
            ' Parsing uses the current culture, so "7" gives 7 and "drei" falls to the Catch.
            value = Decimal.Parse(Form1.ArtValue)
        Catch ex As Exception
            ' An empty or unparsable stock counts as 0.
            value = 0.0
        End Try
        Try
            Using con As New FbConnection(Form1.SqlConnectionString)
                con.Open()
                Dim cmd As New FbCommand("INSERT INTO " + Form1.SqlTabelleStamm + " (ArtNo, ArtText, ArtLocation, CurValue) VALUES (@ArtNo, @ArtText, @ArtLocation, @CurValue)", con)
                cmd.Parameters.AddWithValue("@ArtNo", Form1.ArtNo)
                cmd.Parameters.AddWithValue("@ArtText", Form1.ArtText)
                cmd.Parameters.AddWithValue("@ArtLocation", Form1.ArtLocation)
                cmd.Parameters.AddWithValue("@CurValue", value)
                cmd.ExecuteNonQuery()
            End Using
            Me.Close()
        Catch ex As Exception
            ' The dialog stays open, so that the entry can be corrected or cancelled.
            MessageBox.Show(ex.Message, "Add Item", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

End Class
