' Lists the Member table of a SQLite file beside the executable in a grid, filtered as the user
' types, and saves the selected rows to drive D either as vCard 3.0 entries or as comma-separated
' text. A CSV written here can be loaded back into the same grid as plain unbound rows. Grid loads
' go through ShowInGrid, which opens and disposes its own connection. The export handlers walk the
' grid in row order and skip rows that are not selected.
Imports System.Data.SQLite
Public Class SendVCF
    Private OneData As String
    Private SpaceLine As String
    Private i As Integer = 0
    Dim datasetxtTwo As New DataSet
    Dim table As New DataTable("Member")
    Dim row As DataRow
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
    Dim Col1 As String
    Dim Col2 As String
    Dim Col3 As String
    Dim ColName1 As String
    Dim ColName2 As String
    Dim ColPhone As String
    Dim ColImage As String
    Dim ColEmail As String
    Dim ColWeb As String
    Dim ColOrg As String
    Dim qstr As String
    Dim FindLastValue As String
    Dim NameCol As String
    Dim PhoneCol As String
    Dim N As Integer = 1
    Dim NUM As Integer = 1
    Dim rowCount As Integer
    Dim index As Integer
    Dim c As Integer
    ''' <summary>
    ''' Shared connection objects for ConnectDataBase and CloseConnection; ShowInGrid declares
    ''' locals with the same names and does not touch these.
    ''' </summary>
    Public connectx As New SQLiteConnection
    Public commandx As New SQLiteCommand
    Public adapterx As SQLiteDataAdapter
    Public datasetx As New DataSet
    Public Readerx As SQLiteDataReader

#Region " Database "
    ''' <summary>
    ''' Each close sits in its own Try, so a reader that is Nothing or already closed does not stop
    ''' the connection from closing.
    ''' </summary>
    Sub CloseConnection()
        Try
            If Readerx.IsClosed = False Then Readerx.Close()
        Catch ex As Exception
        End Try
        Try
            If connectx.State = ConnectionState.Open Then connectx.Close()
        Catch ex As Exception
        End Try
    End Sub
    Sub ConnectDataBase()
        ' Closes first because a connection string cannot be changed while the connection is open.
        ' FailIfMissing=false makes SQLite create an empty file when none exists.
        CloseConnection()
        Try
            connectx.ConnectionString = "Data Source=" & Application.StartupPath & "\VCFData.sqlite;Pooling=true;FailIfMissing=false"
            connectx.Open()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' DGG is typed Object, so its members are resolved at run time. An open failure is swallowed;
    ''' the Fill that follows then fails and its message is shown.
    ''' </summary>
    Sub ShowInGrid(ByVal DGG As Object, ByVal str As String)
        DGG.DataSource = Nothing
        ' Drops the unbound columns that Read CSV adds, so the rows start at Reg_No again.
        DGG.Columns.Clear()
        Dim datasetx As New DataSet
        Dim adapterx As New SQLiteDataAdapter
        Dim connectx As New SQLiteConnection
        Dim commandx As New SQLiteCommand
        Try
            datasetx.Clear()
            datasetx.Tables(0).Rows.Clear()
            datasetx.Tables(0).Columns.Clear()
        Catch ex As Exception
        End Try
        Try
            connectx.ConnectionString = "Data Source=" & Application.StartupPath & "\VCFData.sqlite;Pooling=true;FailIfMissing=false"
            connectx.Open()
        Catch ex As Exception
        End Try

        Try
            commandx.CommandText = str
            commandx.Connection = connectx
            adapterx.SelectCommand = commandx
            adapterx.Fill(datasetx)

            ' If the query fails, Tables(0) does not exist and this throws into the outer Catch,
            ' which shows the error and leaves the grid empty.
            DGG.DataSource = datasetx.Tables(0)
            ' Widths are set by position and wrapped in Try because a query with fewer than three
            ' columns would throw here.
            Try
                DGG.Columns.Item(0).Width = 100
                DGG.Columns.Item(1).Width = 500
                DGG.Columns.Item(2).Width = 200
            Catch ex As Exception
            End Try
            If datasetx.Tables(0).Rows.Count < 1 Then

            End If
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, Me.Text)
        End Try
        ' Disposing the local connection closes whatever Fill left open.
        connectx.Dispose()
    End Sub
#End Region

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        ' Doubling single quotes keeps the typed text inside the SQL literal, so O'Neil becomes
        ' O''Neil. Empty text gives '%%', which lists every row with a non-null name or phone.
        ShowInGrid(DG, "Select SN as Reg_No, NAmex as Name_, Phone from Member where Namex Like '%" & txtSearch.Text.Replace("'", "''") & "%' or Phone Like '%" & txtSearch.Text.Replace("'", "''") & "%'  order by Namex asc,  Phone asc ")
        lblCount.Text = DG.Rows.Count - 1
    End Sub

    Private Sub SendVCF_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Runs the same query as the search box, so the first view matches whatever the box
        ' already holds.
        ShowInGrid(DG, "Select SN as Reg_No, NAmex as Name_, Phone from Member where Namex Like '%" & txtSearch.Text.Replace("'", "''") & "%' or Phone Like '%" & txtSearch.Text.Replace("'", "''") & "%'  order by Namex asc,  Phone asc ")
        lblCount.Text = DG.Rows.Count - 1
    End Sub

    Private Sub btnConvert_Click(sender As Object, e As EventArgs) Handles btnConvert.Click
        If txtName.Text = "" Then
            MsgBox("Please Write File Name")
            Exit Sub
        End If
        Dim objWait As New Wait
        ' The StreamWriter overwrites any existing file of that name.
        Dim objWriter As New System.IO.StreamWriter("d:\" & txtName.Text & ".vcf")
        objWait.Show()
        ' The class field c is the loop index. Cells 1 and 2 are Name_ and Phone because the
        ' select lists Reg_No, Name_, Phone in that order.
        For c = 0 To DG.Rows.Count - 1
            If DG.Rows(c).Selected = True Then
                objWriter.Write("BEGIN:VCARD" & vbCrLf)
                objWriter.Write("VERSION:3.0" & vbCrLf)
                objWriter.WriteLine("FN:" & DG.Rows(c).Cells(1).Value)
                objWriter.WriteLine("TEL;TYPE=HOME;TYPE=PREF:" & DG.Rows(c).Cells(2).Value)
                objWriter.Write("END:VCARD" & vbCrLf)
            End If
        Next
        objWriter.Close()
        objWait.Dispose()
        MsgBox("V - Card Saved in d:\" & txtName.Text & ".vcf")
    End Sub

    Private Sub btnCSV_Click(sender As Object, e As EventArgs) Handles btnCSV.Click
        If txtName.Text = "" Then
            MsgBox("Please Write File Name")
            Exit Sub
        End If
        Dim objWait As New Wait
        Dim result As String = String.Empty
        objWait.Show()
        ' Every column header is written, each followed by a comma, so a database grid gives
        ' "Reg_No,Name_,Phone," plus CRLF.
        For Each column As DataGridViewColumn In DG.Columns
            result = result & column.HeaderText & ","
        Next
        result = result & vbCrLf
        c = 0
        ' c mirrors the row's position because both branches add one, so DG.Rows(c) is the current
        ' row.
        For Each row As DataGridViewRow In DG.Rows
            If DG.Rows(c).Selected = True Then
                For Each cell As DataGridViewCell In row.Cells
                    Try
                        ' Commas inside values become semicolons so each row splits back into the
                        ' same fields. A cell with no value throws and is written as an empty field.
                        result = result & cell.Value.ToString.Replace(",", ";") & ","
                    Catch ex As Exception
                        result = result & ","
                    End Try
                Next
                result = result & vbCrLf
                c = c + 1
            Else
                c = c + 1
            End If
        Next
        ' WriteAllText replaces the whole file with the built string.
        IO.File.WriteAllText("d:\" & txtName.Text & ".csv", result)
        objWait.Dispose()
        MsgBox("V - Card Saved in d:\" & txtName.Text & ".csv")
    End Sub

    Private Sub BTNREADcsv_Click(sender As Object, e As EventArgs) Handles BTNREADcsv.Click
        ' The data source is cleared before Rows.Clear, which throws while the grid is still
        ' bound.
        DG.DataSource = Nothing
        DG.Rows.Clear()
        DG.Columns.Clear()
        ConvertTable()
        ' Three unnamed columns with empty headers. A CSV saved from this view therefore starts
        ' with the line ",,,".
        DG.Columns.Add("", "")
        DG.Columns.Add("", "")
        DG.Columns.Add("", "")
        ' The header line is loaded as a data row too. Each line ends in a comma, which is dropped
        ' so "Reg_No,Name_,Phone," splits into the grid's three columns.
        Dim lines() As String = {}
        Try
            ' If the read fails, lines stays empty and the grid keeps only the three blank
            ' columns.
            lines = IO.File.ReadAllLines("d:\" & txtName.Text & ".csv")
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, Me.Text)
        End Try
        Dim line As String
        For Each line In lines
            ' Semicolons that stood in for commas on export stay as semicolons. A line with fewer
            ' than three fields fills only the leftmost cells.
            DG.Rows.Add(line.TrimEnd(","c).Split(","c))
        Next
        Try
            DG.Columns.Item(0).Width = 100
            DG.Columns.Item(1).Width = 500
            DG.Columns.Item(2).Width = 200
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Adding a column that already belongs to the table throws. Each Try swallows that, so
    ''' repeated clicks leave "Member" with these three columns.
    ''' </summary>
    Sub ConvertTable()
        column.Caption = "SN"
        column.ColumnName = "SN"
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
End Class
