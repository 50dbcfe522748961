Imports System.Data.OleDb
Public Class HighScore
    ''' <summary>
    ''' MaxRows mirrors the row count of the loaded table and inc is the index of the row on show;
    ''' inc starts at -1, so the first Next moves to row 0, which loading already displayed.
    ''' </summary>
    Dim MaxRows, inc As Integer

    'Database
    Dim con As New OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    ''' <summary>
    ''' ds holds one table named "database1" that every handler reads and edits; da writes those
    ''' edits back to the database file.
    ''' </summary>
    Dim ds As New DataSet
    Dim da As OleDbDataAdapter
    Dim sql As String

    Private Sub Questions_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HighScore_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'show play again button
        Button1.Visible = True
        'database
        If (SpeedTestLogin.txtUserName.Text <> "") Then
            UserNameLoggedInLabel.Text = SpeedTestLogin.txtUserName.Text
        End If
        Me.WindowState = FormWindowState.Maximized
        'Database
        dbProvider = "PROVIDER=Microsoft.ACE.OLEDB.12.0;"
        ' The database file is looked for beside the running program, in the application's base
        ' directory.
        dbSource = "Data Source = " & System.AppDomain.CurrentDomain.BaseDirectory & "Database1.mdb"
        con.ConnectionString = dbProvider & dbSource
        con.Open()
        sql = "SELECT * FROM tblContacts"
        da = New OleDbDataAdapter(sql, con)
        ' Fill copies every row of tblContacts into the in-memory table; edits stay in that copy
        ' until da.Update writes them back.
        da.Fill(ds, "database1")
        con.Close()
        MaxRows = ds.Tables("database1").Rows.Count
        inc = -1
        ' Column 1 holds the name and column 2 the score, by the column order of SELECT *; an
        ' empty table leaves both boxes as they are.
        If MaxRows > 0 Then
            UserName.Text = ds.Tables("database1").Rows(0).Item(1)
            UserScore.Text = ds.Tables("database1").Rows(0).Item(2)
        End If
        con.Close()
    End Sub
    ''' <summary>
    ''' Callers set inc first and must keep it between 0 and MaxRows - 1.
    ''' </summary>
    Private Sub NavigateRecords()
        UserName.Text = ds.Tables("database1").Rows(inc).Item(1)
        UserScore.Text = ds.Tables("database1").Rows(inc).Item(2)
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' inc at 0, or -1 before any move, counts as the first record.
        If inc > 0 Then
            inc = inc - 1
            NavigateRecords()
        Else
            MsgBox("First Record")
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' With 3 rows, Next moves inc from -1 to 0, 1 and 2, then reports the last user once inc
        ' equals 2.
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
        Else
            MsgBox("Last recorded user")
        End If
    End Sub

    ''' <summary>
    ''' Jumps to the last row; if already there, nothing happens and no message shows.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
        End If
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        btnAddNew.Enabled = True
        ' Only Commit can use the typed values until it re-enables update and delete.
        BtnUpdate.Enabled = False
        btnDelete.Enabled = False
        UserName.Clear()
        UserScore.Clear()
        con.Close()
    End Sub

    Private Sub Commit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commit.Click


        Dim ocb As OleDbCommandBuilder
        ' The command builder supplies the insert, update and delete commands that da.Update needs
        ' for changed rows.
        ocb = New OleDbCommandBuilder(da)
        Dim dr As DataRow
        dr = ds.Tables("database1").NewRow
        dr("UserName") = UserName.Text
        dr("Score") = UserScore.Text
        ds.Tables("database1").Rows.Add(dr)
        ' inc is left as it is, so the new row shows only once navigation reaches it.
        MaxRows = MaxRows + 1
        da.Update(ds, "database1")
        MsgBox("New user added to the Database")
        btnAddNew.Enabled = True
        BtnUpdate.Enabled = True
        btnDelete.Enabled = True
        con.Close()
    End Sub

    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click

        Dim ocmd As OleDbCommandBuilder
        ocmd = New OleDbCommandBuilder(da)
        ' Math.Max makes an update before any navigation edit row 0, the row that loading
        ' displayed.
        ds.Tables("database1").Rows(Math.Max(inc, 0)).Item(1) = UserName.Text
        ds.Tables("database1").Rows(Math.Max(inc, 0)).Item(2) = UserScore.Text
        da.Update(ds, "database1")
        MsgBox("Data updated")
        con.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If (MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No) Then
            MsgBox("Operation Cancelled")
            Exit Sub
        End If
        Dim ocmd As OleDbCommandBuilder
        ocmd = New OleDbCommandBuilder(da)
        ' Delete only marks the row; Update then removes it from the database, and inc returns to
        ' the first remaining row.
        ds.Tables("database1").Rows(Math.Max(inc, 0)).Delete()
        MaxRows = MaxRows - 1
        inc = 0
        da.Update(ds, "database1")
        ' Deleting the last row leaves nothing to show.
        If MaxRows > 0 Then NavigateRecords()
        con.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
        End If
        ' Val reads empty text as 0, and a tie counts as a win; with your score 12 against 10,
        ' UserScore becomes 12.
        If Val(YourScore.Text) >= Val(UserScore.Text) Then
            UserScore.Text = YourScore.Text
        End If
        ' Since a win has just copied your score, this test is true exactly when the first one
        ' was.
        If Val(YourScore.Text) >= Val(UserScore.Text) Then
            UserName.Text = UserNameLoggedInLabel.Text
            ChampFlashPage.Show()
        Else
            MsgBox("You loose this time have another go")
            Button1.Visible = False
        End If
        Dim ocmd As OleDbCommandBuilder
        ocmd = New OleDbCommandBuilder(da)
        ' The row at inc is written back whether or not the player won, with whatever the boxes
        ' now hold.
        ds.Tables("database1").Rows(inc).Item(1) = UserName.Text
        ds.Tables("database1").Rows(inc).Item(2) = UserScore.Text
        da.Update(ds, "database1")
        MsgBox("Data updated")
        con.Close()
    End Sub
End Class
