Imports Evvofen
Imports Evvofen.EvvofenDbDataSetTableAdapters

' The typed DataSet and its TableAdapters as the forms use them, on the stand-in Jet provider.
Public Class DataLayerTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for each fact, so this constructor runs before
    ''' every test and each one starts from the database that TestDb.Fresh leaves.
    ''' </summary>
    Public Sub New()
        TestDb.Fresh()
    End Sub

    <Fact>
    Public Sub ContactsAreAddedChangedAndDeleted()
        Dim ds As New EvvofenDbDataSet
        ' ClearBeforeFill makes each later Fill replace the table's rows instead of appending to
        ' them, so index 0 below always points at the one stored contact and not at an older copy.
        Dim ta As New qContactsTableAdapter With {.ClearBeforeFill = True}
        ta.Fill(ds.qContacts)
        ds.qContacts.AddqContactsRow("ann@example.org", "Ann")
        ' Update sends only the rows whose state changed, here the one Added row as an insert. The
        ' check then reads the table through a separate query, so it proves the row reached the
        ' database and is not just held in the DataSet.
        ta.Update(ds.qContacts)
        Assert.Equal("Ann", Scalar("SELECT con_name FROM qContacts WHERE con_email='ann@example.org'"))

        ta.Fill(ds.qContacts)
        ds.qContacts(0).con_name = "Ann B"
        ta.Update(ds.qContacts)
        Assert.Equal("Ann B", Scalar("SELECT con_name FROM qContacts"))

        ' Delete only marks the row as Deleted, and the DELETE is issued by the next Update. The
        ' expected 0L is a Long because the count is compared as a boxed value, and an Integer
        ' zero would not equal it.
        ds.qContacts(0).Delete()
        ta.Update(ds.qContacts)
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM qContacts"))
    End Sub

    <Fact>
    Public Sub NewSkinTakesItsDefaultsAndKeepsOrdinalLayout()
        Dim ds As New EvvofenDbDataSet
        Dim ta As New qSkinsTableAdapter With {.ClearBeforeFill = True}
        ta.Fill(ds.qSkins)
        ' The fresh database holds exactly one skin, and the delete at the end must bring the
        ' count back to that one.
        Assert.Equal(1, ds.qSkins.Count)
        ' The new row sets only the name and the link colour. The background colour and the
        ' top-logo flag checked after the refill must therefore come from column defaults.
        Dim row As EvvofenDbDataSet.qSkinsRow = ds.qSkins.NewqSkinsRow()
        row.skiin_text = "Blue"
        row.skin_spLinkFontColor = "#0000FF"
        ds.qSkins.AddqSkinsRow(row)
        ta.Update(ds.qSkins)
        ' Refilling replaces the in-memory row with the stored one, so the values asserted next
        ' are those the database kept.
        ta.Fill(ds.qSkins)
        ' Select filters on a column expression and returns plain DataRows; the first match is
        ' cast back to the typed row so its typed properties can be read.
        Dim saved = CType(ds.qSkins.Select("skiin_text='Blue'")(0), EvvofenDbDataSet.qSkinsRow)
        Assert.Equal("#EDEDED", saved.skin_spBodyBackGroundColor)
        Assert.True(saved.skin_spTopLogo)
        ' QuickMailS2.4 reads SELECT * by ordinal: colour 2 and link colour 8.
        Assert.Equal("#0000FF", Scalar("SELECT skin_spLinkFontColor FROM qSkins WHERE skiin_text='Blue'"))
        saved.Delete()
        ta.Update(ds.qSkins)
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM qSkins"))
    End Sub

    <Fact>
    Public Sub AlbumsAreAddedRenamedAndDeleted()
        Dim ds As New EvvofenDbDataSet
        Dim ta As New qCatsTableAdapter With {.ClearBeforeFill = True}
        ta.Fill(ds.qCats)
        Dim row As EvvofenDbDataSet.qCatsRow = ds.qCats.NewqCatsRow()
        row.cat_title = "Holidays"
        ds.qCats.AddqCatsRow(row)
        ta.Update(ds.qCats)
        ' The refill gives the row the values the database stored for it before it is renamed and
        ' deleted through the same adapter.
        ta.Fill(ds.qCats)
        Assert.Equal("Holidays", ds.qCats(0).cat_title)
        ds.qCats(0).cat_title = "Summer"
        ta.Update(ds.qCats)
        Assert.Equal("Summer", Scalar("SELECT cat_title FROM qCats"))
        ds.qCats(0).Delete()
        ta.Update(ds.qCats)
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM qCats"))
    End Sub

    <Fact>
    Public Sub AdminSettingsAreSavedThroughTheAdapter()
        Dim ds As New EvvofenDbDataSet
        Dim ta As New qAdminTableAdapter With {.ClearBeforeFill = True}
        ta.Fill(ds.qAdmin)
        ' The admin table is looked up by key 0. A null admin_key right after TestDb.Fresh is what
        ' the fact expects of an unlicensed start.
        Dim admin As EvvofenDbDataSet.qAdminRow = ds.qAdmin.FindByadmin_id(0)
        Assert.True(admin.Isadmin_keyNull())
        admin.admin_name = "Doe"
        ' A Boolean and an Integer are written here, and the checks below compare against True and
        ' the Integer 2121, so both columns must round-trip with those types.
        admin.admin_smtpSsl = True
        admin.admin_ftpPort = 2121
        ta.Update(ds.qAdmin)
        Assert.Equal("Doe", Scalar("SELECT admin_name FROM qAdmin WHERE admin_id=0"))
        Assert.Equal(True, Scalar("SELECT admin_smtpSsl FROM qAdmin"))
        Assert.Equal(2121, Scalar("SELECT admin_ftpPort FROM qAdmin"))
    End Sub

    <Fact>
    Public Sub AlbumListViewJoinsFilesAndTakesTheOrderUpdate()
        ' One call runs three statements separated by semicolons, with several rows per VALUES
        ' list. On fresh tables the album gets id 1, the files get ids 1 and 2, and their orders
        ' in the album are 1 and 2.
        Scalar("INSERT INTO qCats (cat_title) VALUES ('A');" &
               "INSERT INTO qFiles (file_name, type_id, file_title) VALUES ('a.avi',1,'one'),('b.avi',1,'two');" &
               "INSERT INTO qCatFiles (cat_id, file_id, cfiles_order) VALUES (1,1,1),(1,2,2);")
        Dim ds As New EvvofenDbDataSet
        Dim ta As New qCatListTableAdapter With {.ClearBeforeFill = True}
        ta.Fill(ds.qCatList)
        ' The view yields one row per album entry, so two entries give two rows. type_id 1 reads
        ' back through the join as the text checked next.
        Assert.Equal(2, ds.qCatList.Count)
        Assert.Equal("Video", ds.qCatList(0).type_text)

        ' ManageFiles.4 makes room in an album through the view, as Jet allowed.
        Dim conn As Object = Provider("OleDbConnection", JetConnection)
        ' conn is typed Object, so Open, the command constructor and ExecuteNonQuery are bound
        ' late to whatever Provider returns for the type name.
        conn.Open()
        ' The update is made through the view but must change qCatFiles. Only orders of 2 or more
        ' move up by one: file 2 goes from 2 to 3, and file 1 keeps order 1.
        Provider("OleDbCommand", "UPDATE qCatList SET cfiles_order=cfiles_order+1 WHERE cat_id=1 AND type_id=1 AND cfiles_order>=2", conn).ExecuteNonQuery()
        conn.Close()
        Assert.Equal(3, Scalar("SELECT cfiles_order FROM qCatFiles WHERE file_id=2"))
    End Sub

    <Fact>
    Public Sub JetStatementsAndReadersBehaveAsOnJet()
        ' The DELETE below must remove exactly one row with file_status=0, so the file inserted
        ' here without a status has to be stored with status 0.
        Scalar("INSERT INTO qFiles (file_name, type_id) VALUES ('x.avi',1); INSERT INTO qCats (cat_title) VALUES ('A');")
        Dim conn As Object = Provider("OleDbConnection", JetConnection)
        conn.Open()
        ' Jet-style SQL uses a table-qualified column in SET, a bare true literal and a positional
        ' ? placeholder. The parameter's name plays no part in binding, because OleDb fills
        ' placeholders in the order the parameters are added.
        Dim cmd As Object = Provider("OleDbCommand", "UPDATE qCats SET qCats.cat_upDated = true WHERE cat_id=?;", conn)
        cmd.Parameters.AddWithValue("@cat_id", 1)
        Assert.Equal(1, cmd.ExecuteNonQuery())
        ' DELETE * FROM is the Jet form of DELETE. ExecuteNonQuery returns the affected row count,
        ' which here is the one file inserted above.
        Assert.Equal(1, Provider("OleDbCommand", "DELETE * FROM qFiles WHERE file_status=0;", conn).ExecuteNonQuery())

        ' Yes/No comes back as Boolean; reading past the last row throws, as the code's loops expect.
        Dim reader As Object = Provider("OleDbCommand", "SELECT cat_upDated FROM qCats", conn).ExecuteReader()
        ' The first Read lands on the single album row, and its Yes/No column must come back as a
        ' Boolean.
        Assert.True(reader.Read())
        Assert.IsType(Of Boolean)(reader.GetValue(0))
        Assert.False(reader.Read())
        ' HasRows stays True after the rows are used up, because it reports whether the result had
        ' rows and not whether one is current.
        Assert.True(reader.HasRows)
        Assert.Throws(Of InvalidOperationException)(Sub() reader.GetValue(0))
        ' A reader left open holds no lock: another connection writes.
        Dim other As Object = Provider("OleDbConnection", JetConnection)
        other.Open()
        ' This reader stays open on conn, and its result is never read. The delete on the second
        ' connection must still go through and report the one album row.
        Provider("OleDbCommand", "SELECT cat_id FROM qCats", conn).ExecuteReader()
        Assert.Equal(1, Provider("OleDbCommand", "DELETE FROM qCats", other).ExecuteNonQuery())
        other.Close()
        conn.Close()
    End Sub
End Class
