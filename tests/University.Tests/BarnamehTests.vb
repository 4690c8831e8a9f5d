''' <summary>
''' Drives frmAddBarnameh through its two-step code check, in which each code is typed and then
''' confirmed with its own button before btnOk may save. Confirming a code fills the matching name
''' label and disables that code's box and button. The constructor seeds courses 7 and 8 and
''' professor 12 into the new database that FormTest builds for each test, so those codes confirm
''' and any others fail. Messages collects the text of each message box in the order shown.
''' </summary>
Public Class BarnamehTests
    Inherits FormTest

    Public Sub New()
        Run("INSERT INTO Dars VALUES (7, 'Math', 'پایه', 3), (8, 'Physics', 'اصلی', 2)")
        Run("INSERT INTO Ostad VALUES (12, 'Ali', 'Rezaei', '0912')")
    End Sub

    ''' <summary>
    ''' Confirms the course code first and then the professor code. When both fail, Messages
    ''' therefore lists the course error before the professor error.
    ''' </summary>
    Private Shared Sub Confirm(ByVal frm As frmAddBarnameh, ByVal dars As String, ByVal ostad As String)
        frm.txtDarsId.Text = dars
        frm.btnDarsID_Ok.PerformClick()
        frm.txtOstadId.Text = ostad
        frm.btnOstadId_Ok.PerformClick()
    End Sub

    <Fact>
    Public Sub AddsAnEntryWithConfirmedCodesAndResetsTheForm()
        Dim frm As frmAddBarnameh = Open(Of frmAddBarnameh)()
        Confirm(frm, "7", "12")
        Assert.Equal("Math Ali Rezaei", frm.lblDArsName.Text & " " & frm.lblOstadName.Text)
        ' With all four code controls disabled, neither code can change after it has been
        ' confirmed.
        Assert.False(frm.txtDarsId.Enabled Or frm.btnDarsID_Ok.Enabled Or frm.txtOstadId.Enabled Or frm.btnOstadId_Ok.Enabled)
        frm.txtZarfiyat.Text = "40"
        frm.txtQuizDate.Text = "1405/10/01"
        frm.btnOk.PerformClick()
        Assert.Equal({"اطلاعات با موفقيت ثبت شد"}, Messages)
        ' The table is empty before the save, so the scalar comes from the one new row.
        Assert.Equal("7 12 1405/10/01 40", Run("SELECT Dars||' '||Ostad||' '||QuizDate||' '||Zarfiyat FROM Barnameh"))
        Assert.True(frm.btnDarsID_Ok.Enabled And frm.btnOstadId_Ok.Enabled)
    End Sub

    <Fact>
    Public Sub EditsAnEntryOnceBothCodesAreConfirmedAgain()
        Run("INSERT INTO Barnameh (Dars, Ostad, QuizDate, Zarfiyat) VALUES (7, 12, '1405/10/01', 40)")
        ' The key "1" works because the test relies on the row inserted above getting Id 1 in a
        ' fresh table.
        Dim frm As frmAddBarnameh = Open(Of frmAddBarnameh)("1")
        Assert.Equal("ويرايش برنامه درس", frm.Text)
        Assert.Equal("7 Math 12 Ali Rezaei 40 1405/10/01", String.Join(" ", frm.txtDarsId.Text, frm.lblDArsName.Text,
            frm.txtOstadId.Text, frm.lblOstadName.Text, frm.txtZarfiyat.Text, frm.txtQuizDate.Text))
        ' Codes loaded from the record do not count as confirmed, so saving at once is refused
        ' with the confirm-first message.
        frm.btnOk.PerformClick()
        Assert.Equal({"پس از تغییر کد درس یا کد درس باید دکمه ی تایید را کلیک کنید"}, Messages)
        Confirm(frm, "8", "12")
        frm.txtZarfiyat.Text = "35"
        frm.btnOk.PerformClick()
        ' The only message is the earlier refusal. A successful edit adds none and closes the
        ' form, while add mode reports success and stays open.
        Assert.Single(Messages)
        Assert.True(frm.IsDisposed)
        Assert.Equal("8 12 35", Run("SELECT Dars||' '||Ostad||' '||Zarfiyat FROM Barnameh WHERE Id=?", 1))
    End Sub

    <Fact>
    Public Sub UnknownOrUnconfirmedCodesAreRefused()
        Dim frm As frmAddBarnameh = Open(Of frmAddBarnameh)()
        Confirm(frm, "99", "98")
        Assert.Equal({"کد درس معتبر نیست", "کد استاد معتبر نیست"}, Messages)
        ' A failed check leaves the code's box and button enabled for another try.
        Assert.True(frm.txtDarsId.Enabled And frm.btnDarsID_Ok.Enabled And frm.txtOstadId.Enabled And frm.btnOstadId_Ok.Enabled)
        frm.txtDarsId.Text = "7"
        frm.btnDarsID_Ok.PerformClick()
        ' The professor code is typed but never confirmed, so the save is refused even though
        ' course 7 was confirmed, and no row is written.
        frm.txtOstadId.Text = "12"
        frm.txtZarfiyat.Text = "40"
        frm.btnOk.PerformClick()
        Assert.Equal("پس از تغییر کد درس یا کد درس باید دکمه ی تایید را کلیک کنید", Messages.Last())
        Assert.Equal(0L, Run("SELECT count(*) FROM Barnameh"))
    End Sub

    <Fact>
    Public Sub CancelInAddModeClearsTheFormAndUnlocksBothCodes()
        Dim frm As frmAddBarnameh = Open(Of frmAddBarnameh)()
        Confirm(frm, "7", "12")
        frm.txtZarfiyat.Text = "40"
        frm.txtQuizDate.Text = "1405/10/01"
        ' Cancel in add mode empties all four fields and unlocks both codes without closing the
        ' form.
        frm.btnCancel.PerformClick()
        Assert.Equal("", frm.txtDarsId.Text & frm.txtOstadId.Text & frm.txtZarfiyat.Text & frm.txtQuizDate.Text)
        Assert.True(frm.txtDarsId.Enabled And frm.btnDarsID_Ok.Enabled And frm.txtOstadId.Enabled And frm.btnOstadId_Ok.Enabled)
        Assert.False(frm.IsDisposed)
    End Sub
End Class
