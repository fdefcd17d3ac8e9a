''' <summary>Part 001's entry forms save, update and delete real rows.</summary>
Public Class EntryFormTests
    Inherits UiTest

    Private Sub AddApiary(ByVal id As String, ByVal name As String)
        ' The apiary date is written as a literal in the SQL, and only the ID and name go in as ?
        ' parameters.
        Db("insert into Apiary(ID, Apiary_Name, Apiary_Date) VALUES (?, ?, #01/Jan/2026#)", id, name)
    End Sub

    <Test>
    Public Sub BeekeeperIsSavedUpdatedAndDeleted()
        Dim f = MyProject.Forms.frmBeeKeeper
        f.Show()
        f.txtBeekeeperName.Text = "Reza"
        f.cmbCountry.Text = "Iran"
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Record: Successfully saved"}))
        Dim id As String = f.txtBeekeeperID.Text
        ' Beekeeper IDs follow the same rule as customers: "B-" and six digits from 1 to 9.
        StringAssert.IsMatch("^B-[1-9]{6}$", id)
        ' A country typed in by hand is added to the combo's items once the record is saved.
        Assert.That(f.cmbCountry.Items, Has.Member("Iran"))

        f.btnGetData.PerformClick()
        PickRow(Grid(MyProject.Forms.frmBeekeeperRecord), 0)
        Assert.That({f.txtBeekeeperID.Text, f.cmbCountry.Text, f.btnUpdate_record.Enabled}, [Is].EqualTo({id, "Iran", True}))
        f.txtBeekeeperName.Text = "Reza Karimi"
        Click(f.btnUpdate_record)
        Assert.That(Db("select Beekeeper_name from Beekeeper where ID=?", id).Rows(0)(0), [Is].EqualTo("Reza Karimi"))

        ' Delete asks first, and only the "Yes" answer removes the row.
        Assert.That(Click(f.btnDelete, "Yes"), [Is].EqualTo({"Confirmation: Do you really want to delete this record?", "Record: Successfully deleted"}))
        Assert.That(Db("select * from Beekeeper").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub BeekeeperWithoutNameIsRefused()
        Dim f = MyProject.Forms.frmBeeKeeper
        f.Show()
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Input Error: Please enter Beekeeper name"}))
        Assert.That(Db("select * from Beekeeper").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub ApiaryIsSavedWithItsDateAndAnExistingIdIsRefused()
        Dim f = MyProject.Forms.frmApiary
        f.Show()
        f.txtApiaryID.Text = "A1"
        f.txtApiaryName.Text = "Hill"
        ' The picker's date must reach the Apiary_Date column unchanged, so the read-back is
        ' compared with the same date.
        f.dtpDate.Value = New Date(2026, 3, 5)
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Record: Successfully saved"}))
        Assert.That(Db("select Apiary_Date from Apiary where ID='A1'").Rows(0)(0), [Is].EqualTo(New Date(2026, 3, 5)))

        ' New clears the form so that the second save is a fresh insert. Reusing ID A1 must then
        ' be refused, and the row count stays at 1.
        f.btnNewRecord.PerformClick()
        f.txtApiaryID.Text = "A1"
        f.txtApiaryName.Text = "Valley"
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Input Error: Apiary ID Already Exists"}))
        Assert.That(Db("select * from Apiary").Rows.Count, [Is].EqualTo(1))
        ' Even on the refused path, the form's connection must be closed again afterwards.
        Assert.That(ConnectionOf(f), [Is].EqualTo(ConnectionState.Closed))
    End Sub

    <Test>
    Public Sub HarvestIsSavedForThePickedApiaryAndUpdated()
        AddApiary("A1", "Hill")
        Db("insert into Product(ProductName) VALUES ('Honey')")
        Dim f = MyProject.Forms.frmHarvest
        f.Show()
        ' Picking an apiary by name fills in its ID from the database, here A1.
        f.cmbApiaryName.SelectedItem = "Hill"
        Assert.That(f.txtApiaryID.Text, [Is].EqualTo("A1"))
        f.cmbProduct.SelectedItem = "Honey"
        f.txtQty.Text = "250"
        f.txtMoisturePer.Text = "18.5"
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Record: Successfully saved"}))
        Dim row As DataRow = Db("select ID, ApiaryID, Quantity, MoisturePer from Harvest").Rows(0)
        ' The row is read back with integer quantity 250 as a Long and moisture as a Double, so
        ' the compared values carry those types.
        Assert.That({row(1), row(2), row(3)}, [Is].EqualTo({"A1", 250L, 18.5}))

        f.btnGetData.PerformClick()
        PickRow(Grid(MyProject.Forms.frmHarvestRecord), 0)
        ' Loading the harvest from the list must bring back its generated ID and show the apiary
        ' by name, not by ID.
        Assert.That({f.txtID.Text, f.cmbApiaryName.Text, f.txtQty.Text}, [Is].EqualTo({row(0).ToString(), "Hill", "250"}))
        f.txtQty.Text = "300"
        Click(f.btnUpdate_record)
        Assert.That(Db("select Quantity from Harvest").Rows(0)(0), [Is].EqualTo(300L))
    End Sub

    <Test>
    Public Sub HarvestOfATypedApiaryNameIsRefused()
        AddApiary("A1", "Hill")
        Db("insert into Product(ProductName) VALUES ('Honey')")
        Dim f = MyProject.Forms.frmHarvest
        f.Show()
        f.cmbProduct.SelectedItem = "Honey"
        f.txtQty.Text = "250"
        f.txtMoisturePer.Text = "18"
        ' A typed name that is not in the list is refused even though all other fields are valid.
        f.cmbApiaryName.Text = "Hillside"
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Input Error: Please select apiary"}))
        f.cmbApiaryName.SelectedItem = "Hill"
        ' Picking Hill and then overwriting the text must still be refused, so the form checks the
        ' current text rather than an earlier selection.
        f.cmbApiaryName.Text = "Hillside"
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Input Error: Please select apiary"}))
        Assert.That(Db("select * from Harvest").Rows.Count, [Is].EqualTo(0))
    End Sub

    ''' <summary>A key typed at the end of the box's text; True when the box takes it.</summary>
    Private Function Takes(ByVal box As TextBox, ByVal text As String, ByVal key As Char) As Boolean
        ' The caret is placed at the end, so the key acts as if typed after the existing text.
        box.Text = text
        box.SelectionStart = text.Length
        Dim e As New KeyPressEventArgs(key)
        ' Raise calls the box's OnKeyPress, so the form's KeyPress handler runs. Handled set to
        ' True means the key was rejected.
        Raise(box, "OnKeyPress", e)
        Return Not e.Handled
    End Function

    <Test>
    Public Sub StrengthAndMoistureTakeOnePointAndTwoDecimals()
        Dim g = MyProject.Forms.frmInsp_General
        g.Show()
        Dim h = MyProject.Forms.frmHarvest
        h.Show()
        For Each box As TextBox In {g.txtStrengthPer, h.txtMoisturePer}
            ' For "45.12", a third decimal digit is rejected; for "45.", a second point is
            ' rejected. A digit after "45" or "45.1" is accepted. The box's name labels any
            ' failure.
            Assert.That({Takes(box, "45", "6"c), Takes(box, "45.1", "2"c), Takes(box, "45.12", "3"c), Takes(box, "45.", "."c)}, [Is].EqualTo({True, True, False, False}), box.Name)
        Next
    End Sub

    ''' <summary>Each write fails on the unreadable database, is reported, and leaves the form's
    ''' connection closed.</summary>
    Private Sub WritesFailAndClose(ByVal form As Form, ByVal ParamArray buttons() As Button)
        For Each b As Button In buttons
            ' The button is forced on because the form may keep Update or Delete off until a
            ' record is loaded, and the write path must run anyway.
            b.Enabled = True
            ' Delete first asks for confirmation, so it is answered "Yes". Every other button has
            ' only a message box to dismiss with "OK". The last message must be the error report.
            Assert.That(Click(b, If(b.Name = "btnDelete", "Yes", "OK")).Last(), [Does].StartWith("Error: "), form.Name & "." & b.Name)
            Assert.That(ConnectionOf(form), [Is].EqualTo(ConnectionState.Closed), form.Name & "." & b.Name)
        Next
    End Sub

    ''' <summary>Picks an item of the list, whose lookup fails on the unreadable database.</summary>
    Private Sub LookupFailsAndCloses(ByVal form As Form, ByVal list As ComboBox, ByVal item As String)
        ' The item is added by hand because the list could not be filled from the unreadable
        ' database.
        list.Items.Add(item)
        ' Selecting the item starts the form's lookup, which must report exactly one message.
        Assert.That(Answering(Sub() list.SelectedItem = item), Has.Count.EqualTo(1), form.Name)
        Assert.That(ConnectionOf(form), [Is].EqualTo(ConnectionState.Closed), form.Name)
    End Sub

    <Test>
    Public Sub EntryFormsOnAnUnreadableDatabaseCloseTheirConnection()
        ' Each form is opened through Answering, because loading its lists may already show an
        ' error that needs dismissing.
        UnreadableDatabase()
        Dim a = MyProject.Forms.frmApiary
        Answering(AddressOf a.Show)
        a.txtApiaryID.Text = "A1"
        a.txtApiaryName.Text = "Hill"
        WritesFailAndClose(a, a.btnSave, a.btnUpdate_record, a.btnDelete)

        Dim b = MyProject.Forms.frmBeeKeeper
        Answering(AddressOf b.Show)
        b.txtBeekeeperName.Text = "Reza"
        WritesFailAndClose(b, b.btnSave, b.btnUpdate_record, b.btnDelete)

        Dim h = MyProject.Forms.frmHarvest
        Answering(AddressOf h.Show)
        LookupFailsAndCloses(h, h.cmbApiaryName, "Hill")
        ' The apiary ID is typed directly, since the failed lookup could not fill it.
        h.txtApiaryID.Text = "A1"
        h.cmbProduct.Text = "Honey"
        h.txtQty.Text = "250"
        h.txtMoisturePer.Text = "18"
        WritesFailAndClose(h, h.btnSave, h.btnUpdate_record, h.btnDelete)

        Dim g = MyProject.Forms.frmInsp_General
        Answering(AddressOf g.Show)
        LookupFailsAndCloses(g, g.cmbHiveID, "H1")
        g.txtStrengthPer.Text = "80"
        WritesFailAndClose(g, g.btnSave, g.btnUpdate_record, g.btnDelete)

        Dim c = MyProject.Forms.frmInsp_HiveCondition
        Answering(AddressOf c.Show)
        LookupFailsAndCloses(c, c.cmbHiveID, "H1")
        WritesFailAndClose(c, c.btnSave, c.btnUpdate_record, c.btnDelete)
    End Sub

    <Test>
    Public Sub BeekeeperIsGivenAnIdNoOtherHas()
        ' Every ID is taken but those that start B-99.
        Db("WITH RECURSIVE d(x) AS (SELECT 1 UNION ALL SELECT x + 1 FROM d WHERE x < 9) INSERT INTO Beekeeper(ID) SELECT 'B-' || a.x || b.x || c.x || e.x || f.x || g.x FROM d a, d b, d c, d e, d f, d g WHERE a.x < 9 OR b.x < 9")
        Dim f = MyProject.Forms.frmBeeKeeper
        f.Show()
        f.txtBeekeeperName.Text = "Reza"
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Record: Successfully saved"}))
        StringAssert.StartsWith("B-99", f.txtBeekeeperID.Text)
    End Sub

    <Test>
    Public Sub BothInspectionsAreSavedForAHive()
        AddApiary("A1", "Hill")
        Db("insert into Hive(ID, ApiaryID) VALUES ('H1', 'A1')")
        Dim g = MyProject.Forms.frmInsp_General
        g.Show()
        ' Picking a hive looks up its apiary and shows the apiary's name, here Hill from A1.
        g.cmbHiveID.SelectedItem = "H1"
        Assert.That(g.txtApiaryName.Text, [Is].EqualTo("Hill"))
        g.txtStrengthPer.Text = "80"
        g.chkQueen.Checked = True
        Assert.That(Click(g.btnSave), [Is].EqualTo({"Record: Successfully saved"}))
        ' Ticked and unticked boxes are stored as the strings "Yes" and "No", and the strength is
        ' stored as a Double.
        Assert.That(Db("select chkQueen, chkEggs, StrengthPer from Inspection_general where Hive_ID='H1'").Rows(0).ItemArray, [Is].EqualTo({"Yes", "No", 80.0}))

        Dim c = MyProject.Forms.frmInsp_HiveCondition
        c.Show()
        c.cmbHiveID.SelectedItem = "H1"
        c.dtpDate.Value = New Date(2026, 4, 2)
        ' CheckBox2 is the box stored in the Propolis column, while Brace_Comb stays "No", as the
        ' read-back shows.
        c.CheckBox2.Checked = True
        Assert.That(Click(c.btnSave), [Is].EqualTo({"Record: Successfully saved"}))
        Assert.That(Db("select hive_cond_date, Brace_Comb, Propolis from Inspection_Hive_condition").Rows(0).ItemArray, [Is].EqualTo({New Date(2026, 4, 2), "No", "Yes"}))
    End Sub

    <Test>
    Public Sub SameHiveAndStatePickedAgainAfterNewAreSaved()
        AddApiary("A1", "Hill")
        Db("insert into Hive(ID, ApiaryID) VALUES ('H1', 'A1')")
        Dim g = MyProject.Forms.frmInsp_General
        g.Show()
        For Each strength As String In {"80", "60"}
            ' New must reset the hive and state lists. Otherwise picking H1 and Active again would
            ' change nothing, and the second record could be saved without them.
            g.btnNewRecord.PerformClick()
            g.cmbHiveID.SelectedItem = "H1"
            g.cmbState.SelectedItem = "Active"
            g.txtStrengthPer.Text = strength
            Assert.That(Click(g.btnSave), [Is].EqualTo({"Record: Successfully saved"}))
        Next
        ' The second record, found by strength 60, must carry both the hive and the state picked
        ' after New.
        Assert.That(Db("select Hive_ID || ' ' || Hive_State from Inspection_general where StrengthPer = 60").Rows(0)(0), [Is].EqualTo("H1 Active"))
    End Sub
End Class
