''' <summary>frmHive saves hives that the record list and the inspections then offer.</summary>
Public Class HiveTests
    Inherits UiTest

    Private Function SaveHive(ByVal id As String) As List(Of String)
        Dim f = MyProject.Forms.frmHive
        f.Show()
        ' New is clicked first, so each call starts from an empty form even after an earlier save.
        f.btnNewRecord.PerformClick()
        f.txtHiveID.Text = id
        ' Hill is the apiary inserted before each test, and picking it fills in its ID.
        f.cmbApiaryName.SelectedItem = "Hill"
        f.cmbType.SelectedItem = "Modern"
        f.txtFrameCount.Text = "10"
        Return Click(f.btnSave)
    End Function

    <SetUp>
    Public Sub AnApiary()
        ' Runs before each test, so every hive can belong to apiary A1 Hill.
        Db("insert into Apiary(ID, Apiary_Name, Apiary_Date) VALUES ('A1', 'Hill', #01/Jan/2026#)")
    End Sub

    <Test>
    Public Sub SavedHiveIsListedAndOfferedForInspectionAndItsIdIsNotTakenTwice()
        Assert.That(SaveHive("H1"), [Is].EqualTo({"Record: Successfully saved"}))
        ' A second save with ID H1 is refused, and only the first row is in the table.
        Assert.That(SaveHive("H1"), [Is].EqualTo({"Input Error: Hive ID Already Exists"}))
        Assert.That(Db("select ID, Type, ApiaryID, Frame_count from Hive").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)), [Is].EqualTo({"H1 Modern A1 10"}))

        MyProject.Forms.frmHiveRecord.Show()
        ' The hive list shows the apiary by name, looked up from the stored ApiaryID.
        Assert.That(Column(Grid(MyProject.Forms.frmHiveRecord), "Apiary Name"), [Is].EqualTo({"Hill"}))
        Dim g = MyProject.Forms.frmInsp_General
        g.Show()
        ' A saved hive appears in the general inspection's hive list, and picking it fills in its
        ' apiary name.
        g.cmbHiveID.SelectedItem = "H1"
        Assert.That(g.txtApiaryName.Text, [Is].EqualTo("Hill"))
    End Sub

    <Test>
    Public Sub HivePickedFromTheListIsUpdatedAndDeleted()
        SaveHive("H1")
        Dim f = MyProject.Forms.frmHive
        f.btnGetData.PerformClick()
        PickRow(Grid(MyProject.Forms.frmHiveRecord), 0)
        ' Loading a hive from the list restores its apiary ID and type, and switches the form from
        ' save to update.
        Assert.That({f.txtHiveID.Text, f.txtApiaryID.Text, f.cmbType.Text, f.btnUpdate_record.Enabled, f.btnSave.Enabled}, [Is].EqualTo({"H1", "A1", "Modern", True, False}))
        f.cmbState.SelectedItem = "Dead"
        ' Update writes the newly picked state to the same hive ID.
        Assert.That(Click(f.btnUpdate_record), [Is].EqualTo({"Record: Successfully updated"}))
        Assert.That(Db("select State from Hive where ID='H1'").Rows(0)(0), [Is].EqualTo("Dead"))
        ' Only the last message, after the confirmation, is checked.
        Assert.That(Click(f.btnDelete, "Yes").Last(), [Is].EqualTo("Record: Successfully deleted"))
        Assert.That(Db("select * from Hive").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub HiveWithoutApiaryIsRefused()
        Dim f = MyProject.Forms.frmHive
        f.Show()
        f.txtHiveID.Text = "H2"
        ' The hive ID alone is not enough; a save without a picked apiary is refused.
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Input Error: Please select apiary"}))
    End Sub
End Class
