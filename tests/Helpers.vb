Imports System.Data.SQLite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Steps the tests share: the Member table of VCFData.sqlite beside the runner, the main window as
''' the program shows it, and answers to the modal windows the program opens.
''' </summary>
Module Helpers
    Private ReadOnly DataSource As String = "Data Source=" & IO.Path.Combine(Application.StartupPath, "VCFData.sqlite")

    ''' <summary>Empties Member and shows the main window.</summary>
    Function ShowMain() As MDIParent1
        Using con As New SQLiteConnection(DataSource), cmd As New SQLiteCommand("delete from Member", con)
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
        Dim main As New MDIParent1
        main.Show()
        Return main
    End Function

    ''' <summary>The contacts stored, as "SN|Name|Phone|Email" in SN order.</summary>
    Function Members() As List(Of String)
        Dim list As New List(Of String)
        Using con As New SQLiteConnection(DataSource), cmd As New SQLiteCommand("select SN, Namex, Phone, Email from Member order by SN", con)
            con.Open()
            Using r = cmd.ExecuteReader()
                While r.Read()
                    list.Add(r(0) & "|" & r(1) & "|" & r(2) & "|" & r(3))
                End While
            End Using
        End Using
        Return list
    End Function

    ''' <summary>The rows a grid shows, as "No|Name|Phone", without its blank new row.</summary>
    Function Shown(grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToList()
    End Function

    Function OpenContacts(main As MDIParent1) As OpenVCF
        main.OpenMenu.PerformClick()
        Return main.MdiChildren.OfType(Of OpenVCF).Single()
    End Function

    Sub AddContact(win As OpenVCF, name As String, phone As String)
        win.txtName.Text = name
        win.txtPhone.Text = phone
        win.btnAdd.PerformClick()
    End Sub

    ''' <summary>Writes the lines to a file and imports it with Get Name / Phone.</summary>
    Sub Import(win As OpenVCF, ParamArray lines() As String)
        Dim path = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(path, lines)
        win.txtFileName.Text = path
        win.BtnName.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the step while a timer hands each modal window that opens to the answer, and returns
    ''' how many were answered.
    ''' </summary>
    Function Answering(answer As Action(Of Form), [step] As Action) As Integer
        Dim seen As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Modal AndAlso seen.Add(f) Then answer(f)
                                   Next
                               End Sub
        timer.Start()
        [step]()
        timer.Dispose()
        Return seen.Count
    End Function

    ''' <summary>Answers each message box with the result given.</summary>
    Function Answering(result As DialogResult, [step] As Action) As Integer
        Return Answering(Sub(f) f.DialogResult = result, [step])
    End Function
End Module
