' Lets the user add a new ostad record or edit an existing one in a SQL Server database through
' OLE DB. The form's Tag picks the mode: an empty Tag means insert, and any other value is the
' existing OstadId. On load, the connection string is set, and in edit mode Select_Ostad fills the
' text boxes from that row. btnOk then checks the required fields and calls Insert or Edit, which
' both reuse the adapter's InsertCommand, rewriting its text and parameters on each call.
Imports System.Data.OleDb
Public Class frmAddOstad

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Builds a parameterized INSERT and runs it directly, not through the adapter's Update.
    ''' Returns False after showing the provider's message when an OleDbException occurs, and True
    ''' otherwise.
    ''' </summary>
    Private Function Insert(ByVal strID As String, ByVal strName As String, ByVal strFamily As String, ByVal strTel As String) As Boolean
        OleDbDataAdapter1.InsertCommand.CommandText = "INSERT INTO ostad ( OstadId, OstadName, OstadFamily, Tel ) VALUES ("
        OleDbDataAdapter1.InsertCommand.CommandText += "?"
        OleDbDataAdapter1.InsertCommand.CommandText += ",?,"
        OleDbDataAdapter1.InsertCommand.CommandText += "?,"
        OleDbDataAdapter1.InsertCommand.CommandText += "?)"
        ' OLE DB binds ? placeholders by position, not by name, so the Add order must match the
        ' column order. Clearing first drops parameters left over from an earlier Insert or Edit
        ' call.
        OleDbDataAdapter1.InsertCommand.Parameters.Clear()
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("OstadId", strID)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("OstadName", strName)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("OstadFamily", strFamily)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("Tel", strTel)
        Try
            OleDbDataAdapter1.InsertCommand.Connection.Open()
            OleDbDataAdapter1.InsertCommand.ExecuteNonQuery()
            OleDbDataAdapter1.InsertCommand.Connection.Close()
        Catch sqlError As OleDbException
            MsgBox(sqlError.Message)
            OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Updates the row whose key is strID_Old, so the key itself can change, for example from 100
    ''' to 105. It uses the same command object as Insert.
    ''' </summary>
    Private Function Edit(ByVal strID_Old As String, ByVal strID As String, ByVal strName As String, ByVal strFamily As String, ByVal strTel As String) As Boolean
        OleDbDataAdapter1.InsertCommand.CommandText = "Update Ostad set "
        OleDbDataAdapter1.InsertCommand.CommandText += "OstadId=?"
        OleDbDataAdapter1.InsertCommand.CommandText += ",OstadName=?"
        OleDbDataAdapter1.InsertCommand.CommandText += ",OstadFamily=?"
        OleDbDataAdapter1.InsertCommand.CommandText += ",Tel=?"
        OleDbDataAdapter1.InsertCommand.CommandText += " Where OstadId=?"
        OleDbDataAdapter1.InsertCommand.Parameters.Clear()
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("OstadId", strID)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("OstadName", strName)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("OstadFamily", strFamily)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("Tel", strTel)
        ' Added last because it fills the fifth ?, the one in the WHERE clause.
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("OstadId_Old", strID_Old)
        Try
            OleDbDataAdapter1.InsertCommand.Connection.Open()
            OleDbDataAdapter1.InsertCommand.ExecuteNonQuery()
            OleDbDataAdapter1.InsertCommand.Connection.Close()
        Catch sqlError As OleDbException
            MsgBox(sqlError.Message)
            OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return False
        End Try
        Return True

    End Function
    ''' <summary>
    ''' Loads the row for strID into DataSet11.Ostad and copies its fields into the text boxes.
    ''' Returns False on a database error or when no row matches.
    ''' </summary>
    Private Function Select_Ostad(ByVal strID As String) As Boolean
        OleDbDataAdapter1.SelectCommand.CommandText = "Select * from Ostad where OstadId=?"
        OleDbDataAdapter1.SelectCommand.Parameters.Clear()
        OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("OstadId", strID)
        Try
            ' Fill opens and closes the connection itself when it finds it closed.
            OleDbDataAdapter1.Fill(DataSet11.Ostad)
        Catch sqlError As OleDbException
            MsgBox(sqlError.Message)
            OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return False
        End Try
        If DataSet11.Ostad.Rows.Count = 0 Then Return False
        txtOstadId.Text = Convert.ToString(DataSet11.Ostad.Rows(0).Item("ostadId"))
        txtName.Text = Convert.ToString(DataSet11.Ostad.Rows(0).Item("OstadName"))
        txtFamily.Text = Convert.ToString(DataSet11.Ostad.Rows(0).Item("OstadFamily"))
        txtTel.Text = Convert.ToString(DataSet11.Ostad.Rows(0).Item("Tel"))
        Return True

    End Function
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If txtOstadId.Text = "" Then
            MsgBox("شماره پرسنلي را وارد کنيد")
            Exit Sub
        ElseIf txtName.Text = "" Then
            MsgBox("نام اسستاد را وارد کنيد")
            Exit Sub
        ElseIf txtFamily.Text = "" Then
            MsgBox("فاميل استاد را وارد کنيد")
            Exit Sub
        End If
        ' An empty Tag means insert mode; any other Tag is the original OstadId that is passed to
        ' Edit.
        If Me.Tag = "" Then
            If Insert(txtOstadId.Text, txtName.Text, txtFamily.Text, txtTel.Text) Then
                MsgBox("اطلاعات استاد با موفقيت ثبت شد")
                ' After a successful insert the fields are cleared, so another record can be
                ' entered without reopening the form.
                txtOstadId.Text = ""
                txtName.Text = ""
                txtFamily.Text = ""
                txtTel.Text = ""
                txtOstadId.Focus()
            End If
        Else
            ' In edit mode the form closes only on success, so after a failure the typed values
            ' stay for correction.
            If Edit(Convert.ToString(Me.Tag), txtOstadId.Text, txtName.Text, txtFamily.Text, txtTel.Text) Then
                Me.Close()
            End If
        End If


    End Sub

    Private Sub frmAddOstad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must be set before any query runs, since Select_Ostad below depends on it. It uses
        ' Windows authentication against the University catalog.
        OleDbConnection1.ConnectionString = "Integrated Security=SSPI;Initial Catalog=University;Provider=SQLOLEDB.1"
        If Me.Tag = "" Then
            Me.Text = "ثبت استاد جديد"
        Else
            Me.Text = "ويرايش اطلاعات استاد"
            If Not Select_Ostad(CStr(Me.Tag)) Then
                ' If no row matches or the query fails, the Ok button is disabled so no update can
                ' target a missing record.
                btnOk.Enabled = False
            End If
        End If
    End Sub

    Private Sub txtOstadId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOstadId.KeyPress
        ' Digits and Backspace are the only keys allowed through.
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back) Then
            ' Marking the key handled stops it from reaching the text box.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Closes the form without saving anything.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
