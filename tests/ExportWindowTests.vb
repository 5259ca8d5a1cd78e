''' <summary>
''' Tests the export window, which opens from the Convert menu over two contacts added through the
''' contact window. Export selects grid rows by index, sets the file name and clicks a button while
''' one modal box is answered OK. The tests then read the written .vcf or .csv file from drive D.
''' The vCard test also imports the file back through the contact window.
''' </summary>
Public Class ExportWindowTests
    <Fact>
    Public Sub OpenListsContactsAndSearchNarrowsThem()
        Using main = ShowMain()
            Dim win = OpenExport(main)
            ' Like the contact window, this grid sorts by name, so Ann (2) is listed before Bob
            ' (1).
            Assert.Equal({"2|Ann Lee|5550001111", "1|Bob Stone|5550002222"}, Shown(win.DG))
            Assert.Equal("2", win.lblCount.Text)
            win.txtSearch.Text = "2222"
            Assert.Equal({"1|Bob Stone|5550002222"}, Shown(win.DG))
            Assert.Equal("1", win.lblCount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertToVcfWritesTheSelectedRowsAsCardsThatImportBack()
        Using main = ShowMain()
            Dim win = OpenExport(main)
            Export(win, win.btnConvert, "cards", 0, 1)
        End Using
        Assert.Equal({"BEGIN:VCARD", "VERSION:3.0", "FN:Ann Lee", "TEL;TYPE=HOME;TYPE=PREF:5550001111", "END:VCARD",
                      "BEGIN:VCARD", "VERSION:3.0", "FN:Bob Stone", "TEL;TYPE=HOME;TYPE=PREF:5550002222", "END:VCARD"}, IO.File.ReadAllLines("d:\cards.vcf"))
        Using main = ShowMain()
            Dim contacts = OpenContacts(main)
            contacts.txtFileName.Text = IO.Path.GetFullPath("d:/cards.vcf")
            contacts.BtnName.PerformClick()
            Assert.Equal({"1|Ann Lee|5550001111|", "2|Bob Stone|5550002222|"}, Members())
        End Using
    End Sub

    <Fact>
    Public Sub ConvertToCsvWritesTheHeaderAndTheSelectedRows()
        Using main = ShowMain()
            Dim win = OpenExport(main)
            Export(win, win.btnCSV, "list", 1)
        End Using
        Assert.Equal({"Reg_No,Name_,Phone,", "1,Bob Stone,5550002222,"}, IO.File.ReadAllLines("d:\list.csv"))
    End Sub

    <Fact>
    Public Sub ReadCsvLoadsAnExportedFileIntoTheGrid()
        Using main = ShowMain()
            Dim win = OpenExport(main)
            Export(win, win.btnCSV, "again", 0, 1)
            win.BTNREADcsv.PerformClick()
            Assert.Equal({"Reg_No|Name_|Phone", "2|Ann Lee|5550001111", "1|Bob Stone|5550002222"}, Shown(win.DG))
            win.txtName.Text = "missing"
            Assert.Equal(1, Answering(DialogResult.OK, AddressOf win.BTNREADcsv.PerformClick))
            win.txtSearch.Text = "Ann"
            Assert.Equal({"2|Ann Lee|5550001111"}, Shown(win.DG))
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyFileNameIsRefused()
        Using main = ShowMain()
            Dim win = OpenExport(main)
            win.txtName.Text = ""
            Assert.Equal(1, Answering(DialogResult.OK, AddressOf win.btnConvert.PerformClick))
            Assert.Equal(1, Answering(DialogResult.OK, AddressOf win.btnCSV.PerformClick))
            Assert.False(IO.File.Exists("d:\.vcf") OrElse IO.File.Exists("d:\.csv"))
        End Using
    End Sub

    ''' <summary>Stores two contacts through the contact window and opens the export window.</summary>
    Private Shared Function OpenExport(main As MDIParent1) As SendVCF
        Dim contacts = OpenContacts(main)
        AddContact(contacts, "Bob Stone", "5550002222")
        AddContact(contacts, "Ann Lee", "5550001111")
        main.ConvertToolStripMenuItem.PerformClick()
        Return main.MdiChildren.OfType(Of SendVCF).Single()
    End Function

    ''' <summary>
    ''' Each button click must raise exactly one modal box, since Answering's count is checked to be
    ''' 1.
    ''' </summary>
    Private Shared Sub Export(win As SendVCF, button As Button, name As String, ParamArray rows() As Integer)
        win.DG.ClearSelection()
        For Each r In rows
            win.DG.Rows(r).Selected = True
        Next
        win.txtName.Text = name
        Assert.Equal(1, Answering(DialogResult.OK, AddressOf button.PerformClick))
    End Sub
End Class
