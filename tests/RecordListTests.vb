Imports System.IO

''' <summary>Part 001's record lists: filters, date ranges and the export.</summary>
Public Class RecordListTests
    Inherits UiTest

    ''' <summary>
    ''' Runs after the base class's fresh-database setup, so every test here starts with exactly
    ''' these two apiaries: Hill under A1 and Valley under A2.
    ''' </summary>
    <SetUp>
    Public Sub TwoApiaries()
        ' The # delimiters make these Access date literals, so the column holds real dates rather
        ' than text.
        Db("insert into Apiary(ID, Apiary_Name, Apiary_Date) VALUES ('A1', 'Hill', #01/Jan/2026#)")
        Db("insert into Apiary(ID, Apiary_Name, Apiary_Date) VALUES ('A2', 'Valley', #01/Feb/2026#)")
    End Sub

    <Test>
    Public Sub NameFilterKeepsTheMatchingApiaries()
        Dim f = MyProject.Forms.frmApiaryRecord
        f.Show()
        Assert.That(Column(Grid(f), "Apiary Name"), [Is].EqualTo({"Hill", "Valley"}))
        ' Setting Text raises the box's TextChanged, which reruns the list query; "Va" matches
        ' only Valley.
        f.Controls.Find("txtApiary", True)(0).Text = "Va"
        Assert.That(Column(Grid(f), "Apiary Name"), [Is].EqualTo({"Valley"}))
    End Sub

    <Test>
    Public Sub DateRangeFindsInspectionsSavedWithDateLiterals()
        Db("insert into Hive(ID, ApiaryID) VALUES ('H1', 'A1')")
        ' Of the two inspections of hive H1, the first falls before the From date set below and
        ' the second falls exactly on the To date.
        Db("insert into Inspection_Hive_condition(Hive_ID, hive_cond_date) VALUES ('H1', #10/Mar/2026#)")
        Db("insert into Inspection_Hive_condition(Hive_ID, hive_cond_date) VALUES ('H1', #20/Mar/2026#)")
        Dim f = MyProject.Forms.frmHiveConditionRecord
        f.Show()
        f.dtpInspDateFrom.Value = New Date(2026, 3, 15)
        f.dtpInspDateTo.Value = New Date(2026, 3, 20)
        f.Button2.PerformClick()
        ' Only the inspection on the To date survives, which shows the upper bound is inclusive;
        ' the cell is compared with Date.ToString, so the grid holds a date and not the literal
        ' text.
        Assert.That(Column(Grid(f), "Inspection Date"), [Is].EqualTo({New Date(2026, 3, 20).ToString()}))
    End Sub

    <Test>
    Public Sub ListsOnAnUnreadableDatabaseCloseTheirConnection()
        UnreadableDatabase()
        For Each f As Form In New Form() {MyProject.Forms.frmApiaryRecord, MyProject.Forms.frmApiaryRecord1, MyProject.Forms.frmBeekeeperRecord, MyProject.Forms.frmGeneralInspectionRecord, MyProject.Forms.frmHarvestRecord, MyProject.Forms.frmHarvestRecord1, MyProject.Forms.frmHiveConditionRecord, MyProject.Forms.frmHiveConditionRecord1, MyProject.Forms.frmHiveRecord, MyProject.Forms.frmHiveRecord1}
            ' Loading the list fails on the unreadable file, so exactly one error box must appear,
            ' and the form's con field must be closed again afterwards.
            Assert.That(Answering(AddressOf f.Show), Has.Count.EqualTo(1), f.Name)
            Assert.That(ConnectionOf(f), [Is].EqualTo(ConnectionState.Closed), f.Name)
            ' The beekeeper list names its filter box differently from every other list here.
            Dim search As Control = f.Controls.Find(If(TypeOf f Is frmBeekeeperRecord, "txtBeekeepers", "txtApiary"), True)(0)
            Assert.That(Answering(Sub() search.Text = "H"), Has.Count.EqualTo(1), f.Name)
            Assert.That(ConnectionOf(f), [Is].EqualTo(ConnectionState.Closed), f.Name)
            Dim dateSearch As Control() = f.Controls.Find("Button2", True)
            ' Lists without a Button2 have no date search, so their check ends after the filter.
            If dateSearch.Length = 0 Then Continue For
            Assert.That(Click(CType(dateSearch(0), Button)), Has.Count.EqualTo(1), f.Name)
            Assert.That(ConnectionOf(f), [Is].EqualTo(ConnectionState.Closed), f.Name)
        Next
    End Sub

    <Test>
    Public Sub FromLaterThanToKeepsFocusOnTheToDate()
        For Each f As Form In New Form() {MyProject.Forms.frmGeneralInspectionRecord, MyProject.Forms.frmHarvestRecord, MyProject.Forms.frmHarvestRecord1, MyProject.Forms.frmHiveConditionRecord, MyProject.Forms.frmHiveConditionRecord1}
            f.Show()
            ' Harvest forms prefix their pickers dtpHarvestDate and the others dtpInspDate; From
            ' and To are appended to the prefix.
            Dim name As String = If(f.Name.StartsWith("frmHarvest"), "dtpHarvestDate", "dtpInspDate")
            CType(f.Controls.Find(name & "From", True)(0), DateTimePicker).Value = New Date(2026, 3, 20)
            Dim until As DateTimePicker = CType(f.Controls.Find(name & "To", True)(0), DateTimePicker)
            until.Value = New Date(2026, 3, 15)
            Dim e As New ComponentModel.CancelEventArgs
            ' Validating the To picker while From is later must raise this one message and set
            ' Cancel, which keeps focus on the To picker.
            Assert.That(Answering(Sub() Raise(until, "OnValidating", e)), [Is].EqualTo({"Input Error: Invalid Selection"}), f.Name)
            Assert.That(e.Cancel, f.Name)
        Next
    End Sub

    <Test>
    Public Sub ExportWritesTheGridToCsv()
        Dim f = MyProject.Forms.frmApiaryRecord
        f.Show()
        ' This leaves a one-second margin before the click; the newest CSV must be written after
        ' it, so a file left by an earlier run cannot pass.
        Dim before As DateTime = DateTime.Now.AddSeconds(-1)
        Click(f.Button3)
        ' Exports go to the Excel folder beside the program, and the file with the latest write
        ' time is taken as this click's output.
        Dim csv As FileInfo = New DirectoryInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Excel")).GetFiles("*.csv").OrderBy(Function(x) x.LastWriteTime).Last()
        Assert.That(csv.LastWriteTime, [Is].GreaterThan(before))
        Dim lines As String() = File.ReadAllLines(csv.FullName)
        Assert.That(lines(0), [Does].StartWith("ID,Apiary Name,Date,Owner"))
        ' Splitting on commas takes the second field of each data row, the apiary name; this holds
        ' only while no value contains a comma.
        Assert.That(lines.Skip(1).Select(Function(l) l.Split(","c)(1)), [Is].EqualTo({"Hill", "Valley"}))
    End Sub
End Class
