''' <summary>The rules that all four forms share.</summary>
Public Class RuleTests
    Inherits FormTest

    ''' <summary>
    ''' Sums the row counts of all four tables, so a single zero proves that no form saved anything.
    ''' </summary>
    Private Function Rows() As Long
        Return CLng(Run("SELECT (SELECT count(*) FROM Student) + (SELECT count(*) FROM Ostad) + (SELECT count(*) FROM Dars) + (SELECT count(*) FROM Barnameh)"))
    End Function

    <Fact>
    Public Sub TheFirstEmptyRequiredFieldIsReportedAndNothingIsSaved()
        ' Each click reports only the first empty required field. A blank student form names the
        ' student number, and with the number filled the name comes next.
        Open(Of frmAddStud)().btnOk.PerformClick()
        Dim stud As frmAddStud = Open(Of frmAddStud)()
        stud.txtStudId.Text = "1001"
        stud.btnOk.PerformClick()
        Dim ostad As frmAddOstad = Open(Of frmAddOstad)()
        ostad.txtOstadId.Text = "12"
        ostad.txtName.Text = "Ali"
        ostad.btnOk.PerformClick()
        Dim dars As frmAddDars = Open(Of frmAddDars)()
        dars.txtId.Text = "7"
        dars.txtName.Text = "Math"
        ' The combo starts at عمومی, so it must be cleared for the type to count as missing.
        dars.cmbType.Text = ""
        dars.btnOk.PerformClick()
        Dim barnameh As frmAddBarnameh = Open(Of frmAddBarnameh)()
        barnameh.txtDarsId.Text = "7"
        barnameh.txtOstadId.Text = "12"
        ' The codes are typed but not confirmed, yet the message is about capacity. The
        ' empty-field check therefore runs before the confirmation check.
        barnameh.btnOk.PerformClick()
        Assert.Equal({"شماره دانشجويي را وارد کنيد", "نام دانشجو را وارد کنيد", "فاميل استاد را وارد کنيد",
                      "نوع درس را مشخص کنيد", "ظرفیت کلاس را مشخص کنيد"}, Messages)
        Assert.Equal(0L, Rows())
    End Sub

    <Fact>
    Public Sub OutOfRangeOrMalformedAveragesUnitsAndCapacitiesAreRefused()
        Dim stud As frmAddStud = Open(Of frmAddStud)()
        stud.txtStudId.Text = "1001"
        stud.txtName.Text = "Sara"
        stud.txtFamily.Text = "Karimi"
        ' 20.5 is refused for range and 18..5 for form, and both give the same message.
        stud.txtMoadel.Text = "20.5"
        stud.btnOk.PerformClick()
        stud.txtMoadel.Text = "18..5"
        stud.btnOk.PerformClick()
        Dim dars As frmAddDars = Open(Of frmAddDars)()
        dars.txtId.Text = "7"
        dars.txtName.Text = "Math"
        dars.txtVahed.Text = "0"
        dars.btnOk.PerformClick()
        ' The Persian digit ۳ is refused just as 0 is.
        dars.txtVahed.Text = "۳"
        dars.btnOk.PerformClick()
        Dim barnameh As frmAddBarnameh = Open(Of frmAddBarnameh)()
        barnameh.txtDarsId.Text = "7"
        barnameh.txtOstadId.Text = "12"
        barnameh.txtZarfiyat.Text = "000"
        barnameh.btnOk.PerformClick()
        ' "000" and the Persian ۲۰ are both refused, and this check also comes before any code
        ' confirmation.
        barnameh.txtZarfiyat.Text = "۲۰"
        barnameh.btnOk.PerformClick()
        Assert.Equal({"معدل ترم را صحيح وارد کنيد", "معدل ترم را صحيح وارد کنيد", "تعداد واحد درس را صحيح وارد کنيد",
                      "تعداد واحد درس را صحيح وارد کنيد", "ظرفیت کلاس را صحيح وارد کنيد", "ظرفیت کلاس را صحيح وارد کنيد"}, Messages)
        Assert.Equal(0L, Rows())
    End Sub

    <Fact>
    Public Sub AFailedLoadInEditModeDisablesSaving()
        ' An empty file opens as a database with no tables, so each edit-mode Load fails on its
        ' query. Only the text from "no such table" on is compared.
        File.WriteAllBytes("University.db", {})
        Dim buttons As Button() = {Open(Of frmAddStud)("1001").btnOk, Open(Of frmAddOstad)("12").btnOk,
                                   Open(Of frmAddDars)("7").btnOk, Open(Of frmAddBarnameh)("1").btnOk}
        Assert.Equal({"no such table: Student", "no such table: Ostad", "no such table: Dars", "no such table: Barnameh"},
                     Messages.Select(Function(text) text.Substring(text.IndexOf("no such table"))))
        ' Every form whose Load failed leaves btnOk disabled.
        Assert.All(buttons, Sub(btn) Assert.False(btn.Enabled))
    End Sub

    <Fact>
    Public Sub KeyFiltersLetDigitsThroughAndDropLetters()
        Dim stud As frmAddStud = Open(Of frmAddStud)()
        Dim boxes As TextBox() = {stud.txtStudId, stud.txtMoadel, Open(Of frmAddOstad)().txtOstadId,
                                  Open(Of frmAddDars)().txtVahed, Open(Of frmAddBarnameh)().txtZarfiyat}
        ' Each numeric box lets a digit and Backspace through and drops a letter. Of the two boxes
        ' tested with a period, only the average box takes it.
        Assert.All(boxes, Sub(box) Assert.True(Takes(box, "5"c) And Takes(box, ControlChars.Back) And Not Takes(box, "a"c)))
        Assert.True(Takes(stud.txtMoadel, "."c))
        Assert.False(Takes(stud.txtStudId, "."c))
    End Sub
End Class
