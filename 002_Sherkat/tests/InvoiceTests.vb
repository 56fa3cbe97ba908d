''' <summary>Add, edit, list, delete one and delete all, each started from the main window.</summary>
Public Class InvoiceTests
    Inherits UiTest

    ''' <summary>
    ''' The only message box text after a successful add, whether saved by the button or by Enter.
    ''' </summary>
    Private Const Saved As String = "اطلاعات با موفقیت در بانک اطلاعاتی ثبت شد"
    ''' <summary>
    ''' Shown when the name is left empty, both when adding and when editing.
    ''' </summary>
    Private Const NumberAndName As String = "شماره فاکتور  و  نام مشتری را وارد نمائید"

    <Fact>
    Public Sub AddStoresTheInvoiceDatedToday()
        Dim add As Global.Sherkat.FrmAdd = Open(Of Global.Sherkat.FrmAdd)(Main.BtnNew)
        add.txtNumFact.Text = "1001"
        add.txtNameCustomer.Text = "علی رضایی"
        add.txtCity.Text = "تهران"
        ' Index 1 of the group box is stored as "صنعتی". Month is never chosen, so the expected
        ' "فر وردین" is the value the form stores when no month is picked.
        add.cmbGroup.SelectedIndex = 1
        add.txtOther.Text = "نصب فوری"
        Assert.Equal({Saved}, Answering(Sub() add.Btn_New.PerformClick()))

        Dim row As DataRow = Stored().Rows.Cast(Of DataRow).Single()
        Assert.Equal({"1001", "علی رضایی", "تهران", "صنعتی", "فر وردین", "نصب فوری"}, {row("NumFact"), row("NameCustomer"), row("City"), row("Group"), row("Month"), row("Other")})
        ' The stored date is the Persian yyyy/MM/dd text. For example, "1405/07/12" splits into
        ' 1405, 7 and 12, and PersianCalendar turns those back into a Gregorian date to compare
        ' with today.
        Dim day As Integer() = CStr(row("Date")).Split("/"c).Select(Function(part) CInt(part)).ToArray()
        Assert.Equal(Date.Today, New Globalization.PersianCalendar().ToDateTime(day(0), day(1), day(2), 0, 0, 0, 0))
        ' A successful save empties the number and name boxes, ready for the next invoice.
        Assert.Equal("", add.txtNumFact.Text)
        Assert.Equal("", add.txtNameCustomer.Text)
    End Sub

    <Fact>
    Public Sub AddStoresNothingWithoutANewNumericNumberAndAName()
        ' Seed fills fields by position, so these four values go to NumFact, NameCustomer, Group
        ' and Month.
        Seed({"1001", "علی", "خانگی", "مهر"})
        Dim add As Global.Sherkat.FrmAdd = Open(Of Global.Sherkat.FrmAdd)(Main.BtnNew)
        add.txtNumFact.Text = "1002"
        Assert.Equal({NumberAndName}, Answering(Sub() add.Btn_New.PerformClick()))
        add.txtNameCustomer.Text = "مریم"
        add.txtNumFact.Text = "10a2"
        ' A number with a letter in it is refused without any message box, and nothing is stored.
        Assert.Empty(Answering(Sub() add.Btn_New.PerformClick()))
        add.txtNumFact.Text = "1001"
        ' A number that is already stored is refused with a single message, so after the three
        ' refused clicks only the seeded row remains.
        Assert.StartsWith("عدد وارد شده تکراری است", Answering(Sub() add.Btn_New.PerformClick()).Single())
        Assert.Equal(1, Stored().Rows.Count)
    End Sub

    <Fact>
    Public Sub AddKeepsTheTypedInvoiceWhenTheInsertFails()
        ' The trigger makes every insert into Tbl_db fail, so the form shows the database error
        ' and keeps the typed number and name.
        Execute("CREATE TRIGGER Locked BEFORE INSERT ON Tbl_db BEGIN SELECT RAISE(FAIL, 'database is locked'); END")
        Dim add As Global.Sherkat.FrmAdd = Open(Of Global.Sherkat.FrmAdd)(Main.BtnNew)
        add.txtNumFact.Text = "1001"
        add.txtNameCustomer.Text = "علی"
        Assert.Contains("database is locked", Answering(Sub() add.Btn_New.PerformClick()).Single())
        Assert.Equal({"1001", "علی"}, {add.txtNumFact.Text, add.txtNameCustomer.Text})
    End Sub

    <Fact>
    Public Sub AddStoresTheTypedDateWhenTodayIsUnchecked()
        Dim add As Global.Sherkat.FrmAdd = Open(Of Global.Sherkat.FrmAdd)(Main.BtnNew)
        add.txtNumFact.Text = "1001"
        add.txtNameCustomer.Text = "علی"
        ' With today unchecked, the masked date box is used. The mask supplies the slashes, so the
        ' digits 13990115 are stored as "1399/01/15".
        add.ChDate.Checked = False
        add.mskDate.Text = "13990115"
        Answering(Sub() add.Btn_New.PerformClick())
        Assert.Equal("1399/01/15", Stored().Rows(0)("Date"))
    End Sub

    ''' <summary>Delivers an Enter key press to the control, as the window system does.</summary>
    Private Shared Sub PressEnter(ByVal control As Control)
        ' WndProc is protected, so it is reached by reflection. &H100 and &H101 are the Windows
        ' key-down and key-up messages, and they carry Keys.Enter as the key code. Reading
        ' control.Handle creates the window handle if there is none yet.
        Dim wndProc As Reflection.MethodInfo = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each key As Integer In {&H100, &H101}
            wndProc.Invoke(control, {Message.Create(control.Handle, key, New IntPtr(Keys.Enter), IntPtr.Zero)})
        Next
    End Sub

    <Fact>
    Public Sub EnterSavesInAddAndEdit()
        Dim add As Global.Sherkat.FrmAdd = Open(Of Global.Sherkat.FrmAdd)(Main.BtnNew)
        add.txtNumFact.Text = "1001"
        add.txtNameCustomer.Text = "علی"
        ' Enter in a text box saves, just as the button does.
        Assert.Equal({Saved}, Answering(Sub() PressEnter(add.txtNumFact)))
        add.Close()

        Dim update As Global.Sherkat.FrmUpdate = Open(Of Global.Sherkat.FrmUpdate)(Main.BtnUpdate)
        update.txtNumFact.Text = "1001"
        update.txtNameCustomer.Text = "مریم"
        ' In the edit form, Enter in any field edits the stored row whose number is typed.
        Assert.Equal({"اطلاعات با موفقیت ویرایش شد"}, Answering(Sub() PressEnter(update.txtCity)))
        Assert.Equal("مریم", Stored().Rows(0)("NameCustomer"))
    End Sub

    <Fact>
    Public Sub EditChangesTheInvoiceWithThatNumber()
        ' Both rows are seeded; only the one with number 1002 may change.
        Seed({"1001", "علی", "خانگی", "مهر"}, {"1002", "مریم", "خانگی", "مهر"})
        Dim update As Global.Sherkat.FrmUpdate = Open(Of Global.Sherkat.FrmUpdate)(Main.BtnUpdate)
        update.txtNumFact.Text = "1002"
        update.txtNameCustomer.Text = "مریم احمدی"
        update.txtCity.Text = "شیراز"
        update.cmbGroup.Text = "صنعتی"
        ' Index 7 of the month box is stored as "آبان".
        update.cmbMonth.SelectedIndex = 7
        Assert.Equal({"اطلاعات با موفقیت ویرایش شد"}, Answering(Sub() update.Btn_New.PerformClick()))

        Dim rows As DataRowCollection = Stored().Rows
        Assert.Equal({"علی", "خانگی", "مهر"}, {rows(0)("NameCustomer"), rows(0)("Group"), rows(0)("Month")})
        ' Editing also rewrites Date with today's Persian date from DateShamsi.
        Assert.Equal({"مریم احمدی", "شیراز", "صنعتی", "آبان", Global.Sherkat.MdlDate.DateShamsi()}, {rows(1)("NameCustomer"), rows(1)("City"), rows(1)("Group"), rows(1)("Month"), rows(1)("Date")})
    End Sub

    <Fact>
    Public Sub EditNeedsAStoredNumberAndAName()
        Seed({"1001", "علی", "خانگی", "مهر"})
        Dim update As Global.Sherkat.FrmUpdate = Open(Of Global.Sherkat.FrmUpdate)(Main.BtnUpdate)
        update.txtNumFact.Text = "1001"
        ' A missing name gives one message before any lookup is made. An unknown number gives
        ' another message, and the typed values stay in the boxes.
        Assert.Equal({NumberAndName}, Answering(Sub() update.Btn_New.PerformClick()))
        update.txtNumFact.Text = "1002"
        update.txtNameCustomer.Text = "مریم"
        Assert.Equal({"شماره فاکتور وارد شده در بانک اطلاعاتی وجود ندارد"}, Answering(Sub() update.Btn_New.PerformClick()))
        Assert.Equal({"1002", "مریم"}, {update.txtNumFact.Text, update.txtNameCustomer.Text})
        Assert.Equal("علی", Stored().Rows(0)("NameCustomer"))
    End Sub

    ''' <summary>Clicks the City cell of the row, as the mouse does.</summary>
    Private Shared Sub ClickCell(ByVal grid As DataGridView, ByVal row As Integer)
        ' OnCellClick is protected and is invoked by reflection with CurrentCell set first, as it
        ' would be after a real click.
        grid.CurrentCell = grid.Rows(row).Cells("City")
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(3, row)})
    End Sub

    <Fact>
    Public Sub ListShowsEveryInvoiceAndPicksTheClickedOne()
        Seed({"1001", "علی", "خانگی", "مهر"}, {"1002", "مریم", "صنعتی", "آبان"})
        Dim delete As Global.Sherkat.FrmDelete = Open(Of Global.Sherkat.FrmDelete)(Main.BtnDelete)
        ' The grid is filled when the form opens: one row per invoice, the ID column hidden and
        ' the columns given Persian headers.
        Assert.Equal(2, delete.DGVD.Rows.Count)
        Assert.False(delete.DGVD.Columns("ID").Visible)
        Assert.Equal("شماره فاکتور", delete.DGVD.Columns("NumFact").HeaderText)
        Assert.Equal("مریم", delete.DGVD.Rows(1).Cells("NameCustomer").Value)

        ' This row is added behind the form's back. It only shows once BtnR reloads the grid from
        ' the database.
        Seed({"1003", "رضا", "خانگی", "دی"})
        delete.BtnR.PerformClick()
        Assert.Equal(3, delete.DGVD.Rows.Count)

        ' Clicking a row copies its invoice number into the delete box.
        ClickCell(delete.DGVD, 1)
        Assert.Equal("1002", delete.txtDelete.Text)

        ' This row is stored with a NULL NumFact. Clicking it leaves the delete box empty instead
        ' of failing.
        Seed({Nothing, "بی شماره"})
        delete.BtnR.PerformClick()
        ClickCell(delete.DGVD, 3)
        Assert.Equal("", delete.txtDelete.Text)
    End Sub

    <Fact>
    Public Sub DeleteRemovesThatInvoiceAfterYes()
        Seed({"1001", "علی", "خانگی", "مهر"}, {"1002", "مریم", "صنعتی", "آبان"})
        Dim delete As Global.Sherkat.FrmDelete = Open(Of Global.Sherkat.FrmDelete)(Main.BtnDelete)
        delete.txtDelete.Text = "1001"
        ' Yes answers both boxes, the confirmation and the result message, which makes two texts.
        ' The grid is then reloaded without the deleted row.
        Assert.Equal(2, Answering(DialogResult.Yes, Sub() delete.BtnDelete.PerformClick()).Count)
        Assert.Equal("1002", Stored().Rows.Cast(Of DataRow).Single()("NumFact"))
        Assert.Equal(1, delete.DGVD.Rows.Count)
    End Sub

    <Fact>
    Public Sub DeleteAllEmptiesTheTableAfterYes()
        Seed({"1001", "علی", "خانگی", "مهر"}, {"1002", "مریم", "صنعتی", "آبان"})
        Dim delete As Global.Sherkat.FrmDelete = Open(Of Global.Sherkat.FrmDelete)(Main.BtnDelete)
        ' Deleting all also shows a confirmation and then a result, and it empties both the table
        ' and the grid.
        Assert.Equal(2, Answering(DialogResult.Yes, Sub() delete.BtnDeleteAll.PerformClick()).Count)
        Assert.Equal(0, Stored().Rows.Count)
        Assert.Equal(0, delete.DGVD.Rows.Count)
    End Sub

    <Fact>
    Public Sub DeleteKeepsEverythingWithoutAValidNumberOrAfterNo()
        Seed({"1001", "علی", "خانگی", "مهر"})
        Dim delete As Global.Sherkat.FrmDelete = Open(Of Global.Sherkat.FrmDelete)(Main.BtnDelete)
        ' An empty number and a non-numeric number are each refused with their own message before
        ' any confirmation is shown.
        Assert.Equal({"شماره فاکتور را وارد نمائید"}, Answering(Sub() delete.BtnDelete.PerformClick()))
        delete.txtDelete.Text = "abc"
        Assert.Equal({"اطلاعات وارد شده معتبر نمی باشد"}, Answering(Sub() delete.BtnDelete.PerformClick()))
        delete.txtDelete.Text = "1001"
        ' Answering No to either confirmation ends the action after that one box.
        Assert.Single(Answering(DialogResult.No, Sub() delete.BtnDelete.PerformClick()))
        Assert.Single(Answering(DialogResult.No, Sub() delete.BtnDeleteAll.PerformClick()))
        ' With deletes made to fail, the database error is the last of the boxes shown after Yes,
        ' and the single row survives every attempt.
        Execute("CREATE TRIGGER Locked BEFORE DELETE ON Tbl_db BEGIN SELECT RAISE(FAIL, 'database is locked'); END")
        Assert.Contains("database is locked", Answering(DialogResult.Yes, Sub() delete.BtnDelete.PerformClick()).Last())
        Assert.Equal(1, Stored().Rows.Count)
    End Sub
End Class
