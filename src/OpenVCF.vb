' Imports vCard (.vcf) contacts into a local SQLite file, VCFData.sqlite in the application
' folder, and lists the stored Member rows in the DG grid. The browse button only records a path.
' The import button then reads the file line by line, collects name, phone and email from each
' card, and at each END:VCARD calls InsertData, which stores the card unless its phone already
' exists. FindPhoneEXIST, InsertData and ExecuteQuery reopen the shared connection through
' ConnectDataBase, while ShowInGrid opens its own connection to fill a grid. The search, delete,
' add and renumber handlers end by reloading DG and setting the count label to its row count minus
' one.
Imports System
Imports System.IO
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.Data.OleDb


Public Class OpenVCF
    ''' <summary>
    ''' Chosen file path, also copied into txtFileName; GetData reads the text box rather than this
    ''' field.
    ''' </summary>
    Dim OneData As String
    ''' <summary>
    ''' Counts empty reads as a string of "a" characters; GetData stops the loop when it reaches
    ''' five.
    ''' </summary>
    Dim SpaceLine As String
    Dim i As Integer = 0

    ''' <summary>
    ''' In-memory "Member" table whose columns come from ConvertTable; it is added to this DataSet
    ''' once and bound to DGG.
    ''' </summary>
    Dim datasetxtTwo As New DataSet()
    Dim table As New DataTable("Member")
    Dim row As DataRow
    ''' <summary>
    ''' ConvertTable configures and adds column, column1 and column2 to the table.
    ''' </summary>
    Dim column As New DataColumn
    Dim column1 As New DataColumn
    Dim column2 As New DataColumn
    Dim column3 As New DataColumn
    Dim column4 As New DataColumn
    Dim column5 As New DataColumn
    Dim column6 As New DataColumn
    Dim column7 As New DataColumn
    Dim column8 As New DataColumn
    Dim column9 As New DataColumn
    Dim column10 As New DataColumn
    Dim column11 As New DataColumn
    Dim column12 As New DataColumn


    ''' <summary>
    ''' Only records the selected path; no file is read until BtnName is clicked.
    ''' </summary>
    Private Sub BtnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBrowse.Click
        Try
            With CD
            .CheckFileExists = True
            .CheckPathExists = True
            .DefaultExt = "vcf"
            .DereferenceLinks = True
            .Filter = "VCF files (*.vcf)|*.vcf|All files|*.*"
            .Multiselect = False
            .RestoreDirectory = True
            .ShowHelp = True
            .ShowReadOnly = False
            .ReadOnlyChecked = False
            .Title = "Select a file to open"
            .ValidateNames = True
            ' The path is kept only when the dialog returns OK; cancelling leaves the previous
            ' path in place.
            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then

                OneData = .FileName
                txtFileName.Text = OneData
            
            End If
        End With
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub



    ''' <summary>
    ''' Resets NumberOfData so the import limit is counted afresh on each click; the Wait form stays
    ''' open while the import runs.
    ''' </summary>
    Private Sub BtnName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnName.Click
        NumberOfData = 0
        Dim objWait As New Wait
        objWait.Show()
        If txtFileName.Text <> "" Then
            Try
                GetData()
            Catch ex As Exception
                MsgBox(ex.Message(), MsgBoxStyle.Exclamation, Me.Text)
            End Try

        End If
        objWait.Dispose()
        ' Runs even when no file was given, so the count always reflects the current grid.
        lblCount.Text = DG.Rows.Count - 1
    End Sub

    ''' <summary>
    ''' Values of the card being parsed, carried across loop iterations and cleared after each
    ''' END:VCARD; Col1 receives the N: value, but only ColName2, ColPhone and ColEmail reach
    ''' InsertData.
    ''' </summary>
    Dim Col1, Col2, Col3 As String
    Dim ColName1, ColName2, ColPhone, ColImage, ColEmail, ColWeb, ColOrg As String
    Public Sub GetData()

        ' Ensures the in-memory table has its columns before the file is read.
        ConvertTable()
        Dim mStream As System.IO.StreamReader
        mStream = My.Computer.FileSystem.OpenTextFileReader(txtFileName.Text)
        Dim strData As String
        Dim data As String = mStream.ReadLine()

        ' Only a file whose first line is exactly BEGIN:VCARD is parsed; otherwise nothing is
        ' inserted, but the grids are still refreshed.
        If data = "BEGIN:VCARD" Then

            ' Discards the line after BEGIN:VCARD unread; BEGIN:VCARD lines of later cards match
            ' none of the prefixes below and fall through.
            mStream.ReadLine()
            SpaceLine = ""
            Do

                strData = mStream.ReadLine()


                ' In VB, comparing a String to Nothing is true for both an empty line and end of
                ' file, where ReadLine keeps returning Nothing. Five such reads since the last
                ' END:VCARD end the loop, so a file without blank lines stops five reads after its
                ' end.
                If strData = Nothing Then SpaceLine = SpaceLine + "a"
                If SpaceLine = "aaaaa" Then
                    Exit Do
                End If


                ' Prefixes are tested in this order, and the last matching line of a card wins.
                ' Only "EMAIL;" with a semicolon is recognised, and any line starting with TEL
                ' counts as a phone.
                If Microsoft.VisualBasic.Left(strData, 2) = "N:" Then
                    Col1 = Microsoft.VisualBasic.Right(strData, Len(strData) - 2)
                ElseIf Microsoft.VisualBasic.Left(strData, 3) = "FN:" Then
                    ColName2 = Microsoft.VisualBasic.Right(strData, Len(strData) - 3)

                ElseIf Microsoft.VisualBasic.Left(strData, 6) = "EMAIL;" Then
                    ColEmail = Microsoft.VisualBasic.Right(strData, Len(strData) - 6)
                    If ColEmail = "" Then ColEmail = "-"
                ElseIf Microsoft.VisualBasic.Left(strData, 3) = "TEL" Then
                    ' Takes the last 12 characters, removes dashes and keeps the last 10. For
                    ' example, "TEL;CELL:+1-555-123-4567" gives "555-123-4567", then "5551234567".
                    Dim sTel As String = Microsoft.VisualBasic.Replace(Microsoft.VisualBasic.Right(strData, 12), "-", "")
                    ColPhone = Microsoft.VisualBasic.Right(sTel, 10)

                    If ColPhone = "" Then ColPhone = "-"
                ElseIf Microsoft.VisualBasic.Left(strData, 9) = "END:VCARD" Then
                    ' Restarts the empty-read count for the next card.
                    SpaceLine = ""
                    N = N + 1
                    ' The FN value is used as the name and also fills the three unused-by-SQL
                    ' parameters; email goes in as parsed.
                    InsertData(ColName2, ColPhone, ColEmail, ColName2, ColName2, ColName2)
                    ' Cards are counted whether or not InsertData stored them. The count reaches
                    ' 51 at the 51st END:VCARD, which shows the message and stops after that
                    ' card's insert attempt.
                    NumberOfData = NumberOfData + 1
                    If NumberOfData > 50 Then
                        MsgBox("Demo Software can import limited Contacts" + vbCrLf + "Please Contact : support@vendor.example")
                        Exit Do
                    End If
                    ' Clears the per-card values so a field missing from the next card is not
                    ' carried over from this one.
                    ColName1 = ""
                    ColName2 = ""
                    ColPhone = ""
                    ColEmail = ""
                    ColPhone = ""
                    ColOrg = ""

                End If


            Loop While SpaceLine <> "aaaaa"

        End If
        mStream.Close()

        ' Adding a table that already belongs to the DataSet throws, so the check lets the import
        ' run repeatedly.
        If Not datasetxtTwo.Tables.Contains(table.TableName) Then datasetxtTwo.Tables.Add(table)
        DGG.DataSource = datasetxtTwo.Tables("Member")

        ' Column widths are set inside Try because the bound table may lack these columns.
        Try

           
            DGG.Columns(0).Width = 100
            DGG.Columns(1).Width = 400
            DGG.Columns(2).Width = 150
        Catch ex As Exception
        End Try
        ' Reloads DG from the database, ordered by name, so the newly inserted cards appear.
        ShowInGrid(DG, "Select SN as Reg_No, NAmex as Name_, Phone from Member order by Namex asc")
    End Sub


    Dim N As Integer = 1
    ''' <summary>
    ''' Receives the count returned by FindPhoneEXIST.
    ''' </summary>
    Dim NUM As Integer = 1
    ''' <summary>
    ''' Safe to call on each import: the same column objects are reused, so a second Add throws
    ''' because the column is already in the table, and the empty Catch ignores it.
    ''' </summary>
    Public Sub ConvertTable()
        column.Caption = "Name"
        column.ColumnName = "Name"
        column.DefaultValue = 0
        Try
            table.Columns.Add(column)
        Catch ex As Exception

        End Try

        column1.Caption = "Name_"
        column1.ColumnName = "Name_"
        column1.DefaultValue = 0
        Try
            table.Columns.Add(column1)
        Catch ex As Exception

        End Try


        column2.Caption = "Phone"
        column2.ColumnName = "Phone"
        column2.DefaultValue = 0
        Try
            table.Columns.Add(column2)
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Copies the clicked DGG row into L1 to L3. The labels are cleared first, so a header click
    ''' (row -1) or a non-numeric first cell leaves them blank rather than stale.
    ''' </summary>
    Private Sub DGG_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGG.CellClick
        Try
            L1.Text = ""
            L2.Text = ""
            L3.Text = ""
            L1.Text = Integer.Parse(DGG.Rows(e.RowIndex).Cells(0).Value.ToString())
            L2.Text = DGG.Rows(e.RowIndex).Cells(1).Value.ToString()
            L3.Text = DGG.Rows(e.RowIndex).Cells(2).Value.ToString()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' moveUp and moveDown read DG's selection and rows, so arrow keys here fill the labels from
    ''' DG.
    ''' </summary>
    Private Sub DGG_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGG.KeyDown
        If e.KeyCode.Equals(Keys.Up) Then
            moveUp()
        ElseIf e.KeyCode.Equals(Keys.Down) Then
            moveDown()
        End If
    End Sub

    ''' <summary>
    ''' Connection and command shared by FindPhoneEXIST, InsertData and ExecuteQuery; each call
    ''' reopens the connection before use.
    ''' </summary>
    Public connectx As New SQLite.SQLiteConnection
    Public commandx As New SQLite.SQLiteCommand
    Public adapterx As SQLite.SQLiteDataAdapter
    Public datasetx As New DataSet
    Public Readerx As SQLite.SQLiteDataReader
    ''' <summary>
    ''' Reader and connection are closed in separate Try blocks, so a failure on the reader,
    ''' including one never created, does not stop the connection from closing.
    ''' </summary>
    Public Sub CloseConnection()
        Try
            If Readerx.IsClosed = False Then
                Readerx.Close()
            End If
        Catch ex As Exception

        End Try
        Try
            If connectx.State = ConnectionState.Open Then
                connectx.Close()
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Closes and then reopens, so each helper starts on a freshly opened connection.
    ''' FailIfMissing=false lets SQLite create an empty file if none exists. Open errors are
    ''' swallowed, and the caller's command then fails inside its own Try.
    ''' </summary>
    Public Sub ConnectDataBase()
        CloseConnection()

        Try
            connectx.ConnectionString = "Data Source=" + Application.StartupPath + "\VCFData.sqlite;Pooling=true;FailIfMissing=false"
            connectx.Open()
        Catch ex As Exception

        End Try

    End Sub

  
    Dim qstr As String
    Dim FindLastValue As String
    Dim NameCol, PhoneCol As String
    Dim NumberOfData As Integer

    ''' <summary>
    ''' Exact match on PHONE with quotes doubled. Any query error returns False, so InsertData still
    ''' attempts the insert.
    ''' </summary>
    Public Function FindPhoneEXIST(ByVal PhoneNo As String) As Boolean
        ConnectDataBase()
        Dim pFind As Boolean = False
        NUM = 0
        qstr = "Select count(sn) from Member where PHONE = '" & Replace(PhoneNo, "'", "''") & "'"
        Try
            commandx.CommandText = qstr
            commandx.Connection = connectx
            NUM = commandx.ExecuteScalar()
            If NUM > 0 Then
                pFind = True
            End If
        Catch ex As Exception

        End Try
        Return pFind
    End Function

    ''' <summary>
    ''' The new SN is max(sn)+1. On an empty table, max returns NULL, converting DBNull to String
    ''' throws, and the Catch sets 1. With a max of 7, "7" + 1 is numeric addition in VB and gives
    ''' 8.
    ''' </summary>
    Public Sub InsertData(ByVal ColName1 As String, ByVal ColPhone As String, ByVal ColEmail As String, ByVal ColImage As String, ByVal ColEmail1 As String, ByVal ColOrg As String)
        ConnectDataBase()
        qstr = "select max(sn) from Member"

        Try
            commandx.CommandText = qstr
            commandx.Connection = connectx
            FindLastValue = commandx.ExecuteScalar
            FindLastValue = FindLastValue + 1
        Catch ex As Exception
            FindLastValue = 1
        End Try

        ' A card without a phone uses its new SN as the phone, so the duplicate check and the
        ' stored value are not empty.
        If ColPhone = "" Then ColPhone = FindLastValue
        If FindPhoneEXIST(ColPhone) = False Then
            ' Positional insert of 18 values, so it depends on Member's column count and order. SN
            ' comes first, then name, phone and email; the phone is repeated in four places, and
            ' the rest are fixed "-" placeholders plus a "VCF Data" marker.
            qstr = "insert into Member values(" & FindLastValue & ", '" & Replace(ColName1, "'", "''") & "', '" & Replace(ColPhone, "'", "''") & "', '" & Replace(ColEmail, "'", "''") & "', '" _
            & Replace(ColPhone, "'", "''") & "', '" & "-" & "', '" & Replace(ColPhone, "'", "''") & "', '" & "-" & "', '" & "-" & "', '" & "- -" & "', '" & Replace(ColPhone, "'", "''") & "', '" & "VCF Data" & "', '" _
            & "-" & "', '" & "-" & "', '" & "-" & "', '" & "-" & "', '" & "-" & "', '" & "-" & "')"
            ' An empty phone was set to FindLastValue above, which is never empty, so this
            ' condition holds.
            If ColPhone <> "" Then
                ExecuteQuery(qstr)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Returns True only when the statement ran without an exception; callers here ignore the
    ''' result.
    ''' </summary>
    Public Function ExecuteQuery(ByVal Query As String) As Boolean
        ConnectDataBase()
        Dim pExe As Boolean = False
        Try
            commandx.CommandText = Query
            commandx.Connection = connectx
            commandx.ExecuteNonQuery()
            pExe = True

        Catch ex As Exception
            pExe = False
        End Try
        Return pExe
    End Function

    ''' <summary>
    ''' DGG is late-bound Object and shadows the form's DGG field. The grid is unbound first, so a
    ''' failed query leaves it empty.
    ''' </summary>
    Public Sub ShowInGrid(ByVal DGG As Object, ByVal str As String)
        DGG.DataSource = Nothing
        Dim resultSet As New DataSet
        Dim tempAdapter As New SQLite.SQLiteDataAdapter
        Dim tempConnection As New SQLite.SQLiteConnection
        Dim tempCommand As New SQLite.SQLiteCommand

        Try

            ' A new DataSet has no tables, so Tables(0) throws here and the Catch skips the rest
            ' of the block.
            resultSet.Clear()
            resultSet.Tables(0).Rows.Clear()
            resultSet.Tables(0).Columns.Clear()
        Catch ex As Exception

        End Try

        Try

            
            ' Separate connection from connectx, so filling a grid does not disturb the shared
            ' command; it is disposed at the end.
            tempConnection.ConnectionString = "Data Source=" + Application.StartupPath + "\VCFData.sqlite;Pooling=true;FailIfMissing=false"
            tempConnection.Open()
        Catch ex As Exception

        End Try
        Try
            tempCommand.CommandText = str
            tempCommand.Connection = tempConnection

            tempAdapter.SelectCommand = tempCommand
            tempAdapter.Fill(resultSet)

            DGG.DataSource = resultSet.Tables(0)
            Try
                DGG.Columns.Item(0).Width = 100
                DGG.Columns.Item(1).Width = 500
                DGG.Columns.Item(2).Width = 200
            Catch ex As Exception

            End Try

        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, Me.Text)
        End Try
        tempConnection.Dispose()
    End Sub

    ''' <summary>
    ''' Reruns the query on every keystroke, matching the text as a substring of name or phone. An
    ''' empty box gives LIKE '%%', which lists every row with a non-null name or phone.
    ''' </summary>
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        L1.Text = ""
        L2.Text = ""
        L3.Text = ""
        ShowInGrid(DG, "Select SN as Reg_No, NAmex as Name_, Phone from Member where Namex Like '%" + Replace(txtSearch.Text, "'", "''") + "%' or Phone Like '%" + Replace(txtSearch.Text, "'", "''") + "%' " + " order by Namex asc, " + " Phone asc ")
        lblCount.Text = DG.Rows.Count - 1
    End Sub

    Private Sub OpenVCF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Same query as the search box; at load the box is normally empty, so this lists every row
        ' with a non-null name or phone.
        ShowInGrid(DG, "Select SN as Reg_No, NAmex as Name_, Phone from Member where Namex Like '%" + Replace(txtSearch.Text, "'", "''") + "%' or Phone Like '%" + Replace(txtSearch.Text, "'", "''") + "%' " + " order by Namex asc, " + " Phone asc ")
        lblCount.Text = DG.Rows.Count - 1
    End Sub

    Private Sub DG_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellClick
        Try
            L1.Text = ""
            L2.Text = ""
            L3.Text = ""
            L1.Text = Integer.Parse(DG.Rows(e.RowIndex).Cells(0).Value.ToString())
            L2.Text = DG.Rows(e.RowIndex).Cells(1).Value.ToString()
            L3.Text = DG.Rows(e.RowIndex).Cells(2).Value.ToString()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DG_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        If e.KeyCode.Equals(Keys.Up) Then
            moveUp()
        ElseIf e.KeyCode.Equals(Keys.Down) Then
            moveDown()
        End If
    End Sub
    Dim rowCount, index As Integer
    ''' <summary>
    ''' Uses the row of the first selected cell and fills the labels from the row above; nothing
    ''' changes at row 0. With row 3 selected, the labels show row 2.
    ''' </summary>
    Private Sub moveUp()
        If DG.RowCount > 0 Then
            rowCount = DG.Rows.Count()
            index = DG.SelectedCells(0).OwningRow.Index
            If index = 0 Then
                Exit Sub
            End If
            index = index - 1
            Try
                L1.Text = ""
                L2.Text = ""
                L3.Text = ""
                L1.Text = Integer.Parse(DG.Rows(index).Cells(0).Value.ToString())
                L2.Text = DG.Rows(index).Cells(1).Value.ToString()
                L3.Text = DG.Rows(index).Cells(2).Value.ToString()
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub moveDown()
        If DG.RowCount > 0 Then
            rowCount = DG.Rows.Count()
            index = DG.SelectedCells(0).OwningRow.Index
            ' Stops at the last row: with 5 rows, index 4 exits, and index 3 shows row 4.
            If index >= rowCount - 1 Then
                Exit Sub
            End If
            index = index + 1
            Try
                L1.Text = ""
                L2.Text = ""
                L3.Text = ""
                L1.Text = Integer.Parse(DG.Rows(index).Cells(0).Value.ToString())
                L2.Text = DG.Rows(index).Cells(1).Value.ToString()
                L3.Text = DG.Rows(index).Cells(2).Value.ToString()
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Deletes by the SN shown in L1; if L1 is empty the statement fails inside ExecuteQuery and
    ''' nothing is deleted.
    ''' </summary>
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        If MsgBox("Do you need to Delete data of No : " & L1.Text, MsgBoxStyle.YesNo, "?") = MsgBoxResult.No Then Exit Sub
        ExecuteQuery("DELETE  FROM Member WHERE SN = " & L1.Text)
        ShowInGrid(DG, "Select SN as Reg_No, NAmex as Name_, Phone from Member order by Namex asc")
        lblCount.Text = DG.Rows.Count - 1
    End Sub
    Dim c As Integer
    Private Sub btnMultiple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiple.Click
        Dim objWait As New Wait
        ' The Wait form is shown before the confirmation and disposed on both the No and Yes
        ' paths.
        objWait.Show()
        If MsgBox("Do you need to Delete Selected data : ", MsgBoxStyle.YesNo, "?") = MsgBoxResult.No Then
            objWait.Dispose()
            Exit Sub
        End If
        For c = 0 To DG.Rows.Count - 1
            ' Deletes each selected row by the SN in its first cell, one statement per row.
            If DG.Rows(c).Selected = True Then ExecuteQuery("DELETE  FROM Member WHERE SN = " & DG.Rows(c).Cells(0).Value)
        Next
        ShowInGrid(DG, "Select SN as Reg_No, NAmex as Name_, Phone from Member order by Namex asc")
        lblCount.Text = DG.Rows.Count - 1
        objWait.Dispose()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Adds only when a phone is entered, with "-" as the email; InsertData skips the row if
        ' that phone already exists.
        If txtPhone.Text <> "" Then InsertData(txtName.Text, txtPhone.Text, "-", txtName.Text, txtName.Text, txtName.Text)
        ShowInGrid(DG, "Select SN as Reg_No, NAmex as Name_, Phone from Member order by Namex asc")
        lblCount.Text = DG.Rows.Count - 1
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ShowInGrid(DG, "Select SN as Reg_No, NAmex as Name_, Phone from Member order by Namex asc")
        Dim objWait As New Wait
        objWait.Show()
        For c = 0 To DG.Rows.Count - 1
            ' Renumbers SN as 1..n in the grid's name order; matching on the phone as well as the
            ' old SN narrows each update to one row. For example, rows with SN 5 and 2 become 1
            ' and 2.
            ExecuteQuery("UPDATE Member SET sn = " & c + 1 & " WHERE SN = " & DG.Rows(c).Cells(0).Value & " and Phone = '" & Replace(Convert.ToString(DG.Rows(c).Cells(2).Value), "'", "''") & "'")
        Next
        ' The grid is reloaded so Reg_No shows the new numbers.
        ShowInGrid(DG, "Select SN as Reg_No, NAmex as Name_, Phone from Member order by Namex asc")
        objWait.Dispose()
        lblCount.Text = DG.Rows.Count - 1
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    
    Private Sub txtPhone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhone.TextChanged

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

    End Sub
End Class
