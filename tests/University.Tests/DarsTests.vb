''' <summary>
''' Saves a course through frmAddDars in add mode and in edit mode. In edit mode the key from Tag
''' loads the record, and the code itself can then be changed.
''' </summary>
Public Class DarsTests
    Inherits FormTest

    <Fact>
    Public Sub AddsACourseAndResetsTheForm()
        Dim frm As frmAddDars = Open(Of frmAddDars)()
        Assert.Equal("ثبت درس جديد", frm.Text)
        frm.txtId.Text = "7"
        frm.txtName.Text = "Math"
        frm.cmbType.Text = "اصلی"
        frm.txtVahed.Text = "3"
        frm.btnOk.PerformClick()
        Assert.Equal({"اطلاعات درس با موفقيت ثبت شد"}, Messages)
        Assert.Equal("Math اصلی 3", Run("SELECT DarsName||' '||Type||' '||Vahed FROM Dars WHERE DarsID=?", 7))
        ' After an add, every field is empty except the type combo, which goes back to عمومی. The
        ' joined text is therefore that word alone.
        Assert.Equal("عمومی", frm.txtId.Text & frm.txtName.Text & frm.cmbType.Text & frm.txtVahed.Text)
    End Sub

    <Fact>
    Public Sub EditsACourseUnderANewCode()
        Run("INSERT INTO Dars VALUES (7, 'Math', 'پایه', 3)")
        Dim frm As frmAddDars = Open(Of frmAddDars)("7")
        Assert.Equal("ويرايش اطلاعات درس", frm.Text)
        Assert.Equal("Math پایه 3", frm.txtName.Text & " " & frm.cmbType.Text & " " & frm.txtVahed.Text)
        frm.txtId.Text = "8"
        frm.txtName.Text = "Algebra"
        frm.txtVahed.Text = "2"
        frm.btnOk.PerformClick()
        Assert.Empty(Messages)
        Assert.True(frm.IsDisposed)
        Assert.Equal("Algebra پایه 2", Run("SELECT DarsName||' '||Type||' '||Vahed FROM Dars WHERE DarsID=?", 8))
        ' Saving under the new code 8 replaces the row with code 7 rather than adding a second
        ' one.
        Assert.Equal(0L, Run("SELECT count(*) FROM Dars WHERE DarsID=?", 7))
    End Sub
End Class
