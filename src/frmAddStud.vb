' Adds a new Student row or edits an existing one, depending on the form's Tag: an empty Tag means
' insert, and any other Tag holds the studId of the row to edit. On load the form sets the
' connection string and, in edit mode, fills the text boxes through Select_Student. The OK button
' checks the inputs and then calls Insert or Edit. Both run parameterized commands on the
' adapter's InsertCommand and show any database error in a message box. Key filters on the id and
' Moadel boxes limit what can be typed before that check.
Option Explicit On 
Imports System.Data.OleDb
Public Class frmAddStud

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Builds an INSERT with six positional ? markers and binds the six arguments in column order,
    ''' then opens the connection, runs the command and closes it. Returns False after showing the
    ''' OleDbException message, and True otherwise.
    ''' </summary>
    Private Function Insert(ByVal strID As String, ByVal strName As String, ByVal strFamily As String, _
    ByVal strFather As String, ByVal strReshteh As String, ByVal strMoadel As String) As Boolean
        OleDbDataAdapter1.InsertCommand.CommandText = _
            "INSERT INTO Student ( studId, Name, Family, Father, Reshteh, Moadel ) " & _
            "VALUES ("
        ' The pieces join to "?,?,?,?,?,?)", which gives six markers for the six columns listed
        ' above.
        OleDbDataAdapter1.InsertCommand.CommandText &= "?"
        OleDbDataAdapter1.InsertCommand.CommandText &= ",?,"
        OleDbDataAdapter1.InsertCommand.CommandText &= "?,"
        OleDbDataAdapter1.InsertCommand.CommandText &= "?,"
        OleDbDataAdapter1.InsertCommand.CommandText &= "?,"
        OleDbDataAdapter1.InsertCommand.CommandText &= "?)"
        ' OLE DB matches ? markers by position, not by parameter name. Clear drops the values from
        ' a previous call, and the AddWithValue order below must follow the column order.
        OleDbDataAdapter1.InsertCommand.Parameters.Clear()
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("studId", strID)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("Name", strName)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("Family", strFamily)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("Father", strFather)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("Reshteh", strReshteh)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("Moadel", strMoadel)
        Try
            ' Only OleDbException is caught. The connection is closed on both the success and the
            ' failure path, so the next call can open it again.
            OleDbDataAdapter1.InsertCommand.Connection.Open()
            OleDbDataAdapter1.InsertCommand.ExecuteNonQuery()
            OleDbDataAdapter1.InsertCommand.Connection.Close()
        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message)
            OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Reuses the adapter's InsertCommand to run an UPDATE that can also change the key itself:
    ''' strID_Old finds the row and strID becomes its new studId. For example, editing student "100"
    ''' into "101" binds "101" to the first marker and "100" to the last, giving SET studId='101'
    ''' ... WHERE StudId='100'.
    ''' </summary>
    Private Function Edit(ByVal strID_Old As String, ByVal strID As String, ByVal strName As String, ByVal strFamily As String, _
    ByVal strFather As String, ByVal strReshteh As String, ByVal strMoadel As String) As Boolean

        OleDbDataAdapter1.InsertCommand.CommandText = _
            "Update Student set "
        OleDbDataAdapter1.InsertCommand.CommandText &= "studId=?"
        OleDbDataAdapter1.InsertCommand.CommandText &= ",Name=?"
        OleDbDataAdapter1.InsertCommand.CommandText &= ",Family=?"
        OleDbDataAdapter1.InsertCommand.CommandText &= ",Father=?"
        OleDbDataAdapter1.InsertCommand.CommandText &= ",Reshteh=?"
        OleDbDataAdapter1.InsertCommand.CommandText &= ",Moadel=?"
        OleDbDataAdapter1.InsertCommand.CommandText &= " Where StudId=?"
        OleDbDataAdapter1.InsertCommand.Parameters.Clear()
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("studId", strID)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("Name", strName)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("Family", strFamily)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("Father", strFather)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("Reshteh", strReshteh)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("Moadel", strMoadel)
        ' This seventh parameter is bound to the Where marker, so it must stay last because
        ' markers are matched by position.
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("StudIdOld", strID_Old)
        Try
            OleDbDataAdapter1.InsertCommand.Connection.Open()
            OleDbDataAdapter1.InsertCommand.ExecuteNonQuery()
            OleDbDataAdapter1.InsertCommand.Connection.Close()
        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message)
            OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Fills the text boxes from the first row returned for strID. Returns False when the query
    ''' fails or finds no student.
    ''' </summary>
    Private Function Select_Student(ByVal strID As String) As Boolean
        OleDbDataAdapter1.SelectCommand.CommandText = _
            "Select * from Student where studId=?"
        OleDbDataAdapter1.SelectCommand.Parameters.Clear()
        OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("studId", strID)
        Try
            ' Fill runs the SelectCommand just set up and loads its rows into DataSet11.Student,
            ' opening and closing the connection itself when it is closed.
            OleDbDataAdapter1.Fill(DataSet11.Student)
        Catch ex As System.Data.OleDb.OleDbException
            MsgBox(ex.Message)
            OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return False
        End Try
        If DataSet11.Student.Rows.Count = 0 Then Return False
        ' Convert.ToString turns DBNull into an empty string, so an empty Father or Reshteh column
        ' shows as a blank box.
        txtStudId.Text = Convert.ToString(DataSet11.Student.Rows(0)("studId"))
        txtName.Text = Convert.ToString(DataSet11.Student.Rows(0)("Name"))
        txtFamily.Text = Convert.ToString(DataSet11.Student.Rows(0)("Family"))
        txtFather.Text = Convert.ToString(DataSet11.Student.Rows(0)("Father"))
        txtReshteh.Text = Convert.ToString(DataSet11.Student.Rows(0)("Reshteh"))
        txtMoadel.Text = Convert.ToString(DataSet11.Student.Rows(0)("Moadel"))
        Return True
    End Function

    ''' <summary>
    ''' Checks the required fields in order and stops at the first failure with a message; Father
    ''' and Reshteh may be left empty. Moadel must parse as a Double no greater than 20, so "18.5"
    ''' passes while "20.5" or "1.2.3" is rejected.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim dblMoadel As Double
        If txtStudId.Text = "" Then
            MsgBox("شماره دانشجويي را وارد کنيد")
            Return
        ElseIf txtName.Text = "" Then
            MsgBox("نام دانشجو را وارد کنيد")
            Return
        ElseIf txtFamily.Text = "" Then
            MsgBox("فاميل دانشجو را وارد کنيد")
            Return
        ElseIf txtMoadel.Text = "" Then
            MsgBox("معدل ترم قبل دانشجو را وارد کنيد")
            Return
        ElseIf Not Double.TryParse(txtMoadel.Text, dblMoadel) OrElse dblMoadel > 20 Then
            MsgBox("معدل ترم را صحيح وارد کنيد")
            Return
        End If
        ' Under this late-bound comparison an unset Tag (Nothing) also equals "", so a form shown
        ' without a Tag runs in insert mode.
        If Me.Tag = "" Then
            If Insert(txtStudId.Text, txtName.Text, txtFamily.Text, txtFather.Text, txtReshteh.Text, txtMoadel.Text) Then
                MsgBox("اطلاعات دانشجو با موفقيت ثبت شد")
                ' After a successful insert the boxes are cleared and focus returns to the id box,
                ' so the next student can be entered without reopening the form.
                txtStudId.Text = ""
                txtName.Text = ""
                txtFamily.Text = ""
                txtFather.Text = ""
                txtReshteh.Text = ""
                txtMoadel.Text = ""
                txtStudId.Focus()
            End If
        Else
            ' Tag is passed as the old studId. The form closes only when the update succeeds;
            ' otherwise it stays open with the entered values after Edit's message.
            If Edit(Convert.ToString(Me.Tag), txtStudId.Text, txtName.Text, txtFamily.Text, _
             txtFather.Text, txtReshteh.Text, txtMoadel.Text) Then
                Me.Close()
            End If
        End If
    End Sub
    Private Sub frmAddStud_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set here before any command runs, so Select_Student below
        ' already uses it.
        OleDbConnection1.ConnectionString = _
            "Integrated Security=SSPI;Initial Catalog=University;Provider=SQLOLEDB.1"

        If Me.Tag = "" Then
            Me.Text = "ثبت دانشجوي جديد"
        Else
            Me.Text = "ويرايش اطلاعات دانشجو"
            ' If the student cannot be loaded, OK is disabled, so no update can be sent for an id
            ' that was not found.
            If Not Select_Student(CStr(Me.Tag)) Then
                btnOk.Enabled = False
            End If
        End If
    End Sub

    Private Sub txtStudId_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStudId.TextChanged

    End Sub

    Private Sub txtStudId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStudId.KeyPress
        ' Any key but a digit or Backspace is dropped by setting Handled.
        If Not Char.IsDigit(e.KeyChar) And Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtMoadel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMoadel.KeyPress
        ' Works like the id filter but also lets "." through; a value with more than one point is
        ' rejected later by the TryParse check in btnOk_Click.
        If Not Char.IsDigit(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing here writes nothing, because rows are saved only through a successful OK.
        Close()
    End Sub
End Class
