''' <summary>
''' Saves a professor through frmAddOstad in add mode and in edit mode. In edit mode the professor
''' number from Tag can be changed and the record is stored under the new number.
''' </summary>
Public Class OstadTests
    Inherits FormTest

    <Fact>
    Public Sub AddsAProfessorAndClearsTheForm()
        Dim frm As frmAddOstad = Open(Of frmAddOstad)()
        frm.txtOstadId.Text = "12"
        frm.txtName.Text = "Ali"
        frm.txtFamily.Text = "Rezaei"
        frm.txtTel.Text = "0912"
        frm.btnOk.PerformClick()
        Assert.Equal({"اطلاعات استاد با موفقيت ثبت شد"}, Messages)
        Assert.Equal("Ali Rezaei 0912", Run("SELECT OstadName||' '||OstadFamily||' '||Tel FROM Ostad WHERE OstadId=?", 12))
        Assert.Equal("", frm.txtOstadId.Text & frm.txtName.Text & frm.txtFamily.Text & frm.txtTel.Text)
    End Sub

    <Fact>
    Public Sub EditsAProfessorUnderANewNumber()
        Run("INSERT INTO Ostad VALUES (12, 'Ali', 'Rezaei', '0912')")
        Dim frm As frmAddOstad = Open(Of frmAddOstad)("12")
        Assert.Equal("ويرايش اطلاعات استاد", frm.Text)
        Assert.Equal("Ali Rezaei 0912", frm.txtName.Text & " " & frm.txtFamily.Text & " " & frm.txtTel.Text)
        frm.txtOstadId.Text = "13"
        frm.txtFamily.Text = "Ahmadi"
        frm.txtTel.Text = ""
        frm.btnOk.PerformClick()
        Assert.Empty(Messages)
        Assert.True(frm.IsDisposed)
        ' The cleared phone is saved as empty text rather than NULL, so the joined result ends in
        ' a bare space.
        Assert.Equal("Ali Ahmadi ", Run("SELECT OstadName||' '||OstadFamily||' '||Tel FROM Ostad WHERE OstadId=?", 13))
        ' The row under the old number 12 is gone, so the edit moved the record instead of copying
        ' it.
        Assert.Equal(0L, Run("SELECT count(*) FROM Ostad WHERE OstadId=?", 12))
    End Sub
End Class
