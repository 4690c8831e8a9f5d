''' <summary>
''' Saves a student through frmAddStud in add mode and in edit mode and checks how a database error
''' is shown. Fill sets every field of a valid student, and each test then reads the stored row back
''' with Run.
''' </summary>
Public Class StudentTests
    Inherits FormTest

    Private Function Fill(ByVal frm As frmAddStud) As frmAddStud
        frm.txtStudId.Text = "1001"
        frm.txtName.Text = "Sara"
        frm.txtFamily.Text = "Karimi"
        frm.txtFather.Text = "Ali"
        frm.txtReshteh.Text = "Physics"
        frm.txtMoadel.Text = "17.5"
        Return frm
    End Function

    <Fact>
    Public Sub AddsAStudentAndClearsTheForm()
        Dim frm As frmAddStud = Fill(Open(Of frmAddStud)())
        frm.btnOk.PerformClick()
        Assert.Equal({"اطلاعات دانشجو با موفقيت ثبت شد"}, Messages)
        Assert.Equal("Sara Karimi Ali Physics 17.5", Run("SELECT Name||' '||Family||' '||Father||' '||Reshteh||' '||Moadel FROM Student WHERE StudId=?", 1001))
        Assert.Equal("", frm.txtStudId.Text & frm.txtName.Text & frm.txtFamily.Text & frm.txtMoadel.Text)
    End Sub

    <Fact>
    Public Sub EditsAStudentUnderANewNumber()
        Run("INSERT INTO Student VALUES (1001, 'Sara', 'Karimi', 'Ali', 'Physics', 17.5)")
        Dim frm As frmAddStud = Open(Of frmAddStud)("1001")
        Assert.Equal("ويرايش اطلاعات دانشجو", frm.Text)
        Assert.Equal("Sara Karimi 17.5", frm.txtName.Text & " " & frm.txtFamily.Text & " " & frm.txtMoadel.Text)
        frm.txtStudId.Text = "1002"
        frm.txtFather.Text = ""
        frm.txtMoadel.Text = "19"
        frm.btnOk.PerformClick()
        Assert.Empty(Messages)
        Assert.True(frm.IsDisposed)
        ' The emptied father field leaves two spaces, and the average 19 is stored as a real
        ' number, which SQLite prints as 19.0.
        Assert.Equal("Sara  19.0", Run("SELECT Name||' '||Father||' '||Moadel FROM Student WHERE StudId=?", 1002))
        Assert.Equal(0L, Run("SELECT count(*) FROM Student WHERE StudId=?", 1001))
        ' Number 1001 no longer exists, so opening it for edit finds no record and saving stays
        ' disabled.
        Assert.False(Open(Of frmAddStud)("1001").btnOk.Enabled)
    End Sub

    <Fact>
    Public Sub ADuplicateNumberShowsTheDatabaseErrorAndKeepsTheForm()
        Run("INSERT INTO Student VALUES (1001, 'Reza', 'Nazari', '', '', 12)")
        Dim frm As frmAddStud = Fill(Open(Of frmAddStud)())
        frm.btnOk.PerformClick()
        ' The UNIQUE violation on the number reaches the user as one message box. The form stays
        ' open with its fields kept, and the existing row is left unchanged.
        Assert.Contains("UNIQUE constraint failed: Student.StudId", Assert.Single(Messages))
        Assert.False(frm.IsDisposed)
        Assert.Equal("1001 Sara", frm.txtStudId.Text & " " & frm.txtName.Text)
        Assert.Equal("Reza", Run("SELECT Name FROM Student WHERE StudId=?", 1001))
    End Sub
End Class
