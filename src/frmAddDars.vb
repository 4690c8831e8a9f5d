' Adds a new Dars row or edits an existing one in a SQL Server database through OleDbDataAdapter1.
' The form's Tag picks the mode: when it is empty the form adds a row, and otherwise it holds the
' DarsId of the row to edit. On load the connection string is set. In edit mode Select_Dars then
' fills the fields, and the OK button is disabled if no row is found. btnOk_Click checks the
' fields and then calls Insert or Edit. Both rewrite the text and parameters of the adapter's
' InsertCommand on every call.
Option Explicit On 

Public Class frmAddDars

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Builds an INSERT with four placeholders. OleDb binds each "?" by position, so the order of
    ''' the AddWithValue calls must match the column list; the parameter names do not matter.
    ''' Returns False after showing the message if an OleDbException is raised, and True otherwise.
    ''' </summary>
    Private Function Insert(ByVal strID As String, ByVal strName As String, _
                             ByVal strType As String, ByVal strVahed As String) As Boolean

        Me.OleDbDataAdapter1.InsertCommand.CommandText = _
            "INSERT INTO Dars ( DarsId, DarsName, Type,vahed ) VALUES ("

        Me.OleDbDataAdapter1.InsertCommand.CommandText += "?"
        Me.OleDbDataAdapter1.InsertCommand.CommandText += ",?,"
        Me.OleDbDataAdapter1.InsertCommand.CommandText += "?,"
        Me.OleDbDataAdapter1.InsertCommand.CommandText += "?)"
        ' The clear is needed because Edit leaves five parameters on this same command.
        Me.OleDbDataAdapter1.InsertCommand.Parameters.Clear()
        Me.OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@DarsId", strID)
        Me.OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@DarsName", strName)
        Me.OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@Type", strType)
        Me.OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@Vahed", strVahed)
        Try
            Me.OleDbDataAdapter1.InsertCommand.Connection.Open()
            Me.OleDbDataAdapter1.InsertCommand.ExecuteNonQuery()
            Me.OleDbDataAdapter1.InsertCommand.Connection.Close()
        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message)
            Me.OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return False
        End Try
        Return True

    End Function
    ''' <summary>
    ''' Finds the row by strID_Old and may set its DarsId to strID, so the key itself can be
    ''' changed. The affected-row count is not read, so True only means no OleDbException was
    ''' raised.
    ''' </summary>
    Private Function Edit(ByVal strID_Old As String, ByVal strID As String, ByVal strName As String, _
                         ByVal strType As String, ByVal strVahed As String) As Boolean

        Me.OleDbDataAdapter1.InsertCommand.CommandText = "Update Dars set "
        Me.OleDbDataAdapter1.InsertCommand.CommandText += "DarsId=?"
        Me.OleDbDataAdapter1.InsertCommand.CommandText += ",DarsName=?"
        Me.OleDbDataAdapter1.InsertCommand.CommandText += ",Type=?"
        Me.OleDbDataAdapter1.InsertCommand.CommandText += ",Vahed=?"

        Me.OleDbDataAdapter1.InsertCommand.CommandText += " Where DarsId=?"
        Me.OleDbDataAdapter1.InsertCommand.Parameters.Clear()
        Me.OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@DarsId", strID)
        Me.OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@DarsName", strName)
        Me.OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@Type", strType)
        Me.OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@Vahed", strVahed)
        ' Added last because it binds to the fifth "?", the one in the WHERE clause.
        Me.OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@DarsIdOld", strID_Old)
        Try
            Me.OleDbDataAdapter1.InsertCommand.Connection.Open()
            Me.OleDbDataAdapter1.InsertCommand.ExecuteNonQuery()
            Me.OleDbDataAdapter1.InsertCommand.Connection.Close()
        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message)
            Me.OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return False
        End Try
        Return True

    End Function
    Private Function Select_Dars(ByVal strID As String) As Boolean

        Me.OleDbDataAdapter1.SelectCommand.CommandText = "Select * from Dars where DarsId=?"
        Me.OleDbDataAdapter1.SelectCommand.Parameters.Clear()
        Me.OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("@DarsId", strID)
        Try
            ' Fill opens and closes the connection itself when the connection starts closed, and
            ' it appends the matching rows to DataSet11.Dars.
            Me.OleDbDataAdapter1.Fill(Me.DataSet11.Dars)
        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message)
            Me.OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return False
        End Try
        ' Zero rows means no row has the id held in Tag; the Load handler then disables OK.
        If Me.DataSet11.Dars.Rows.Count = 0 Then Return False

        Me.txtId.Text = Convert.ToString(Me.DataSet11.Dars.Rows(0).Item("DarsId"))
        Me.txtName.Text = Convert.ToString(Me.DataSet11.Dars.Rows(0).Item("DarsName"))
        Me.cmbType.Text = Convert.ToString(Me.DataSet11.Dars.Rows(0).Item("type"))
        Me.txtVahed.Text = Convert.ToString(Me.DataSet11.Dars.Rows(0).Item("vahed"))
        Return True

    End Function
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The checks run in field order and stop at the first empty field with a message.
        If Me.txtId.Text = "" Then
            MsgBox("کد درس را وارد کنيد")
            Exit Sub
        End If

        If Me.txtName.Text = "" Then
            MsgBox("نام درس را وارد کنيد")
            Exit Sub
        End If
        If Me.cmbType.Text = "" Then
            MsgBox("نوع درس را مشخص کنيد")
            Exit Sub
        End If
        If Me.txtVahed.Text = "" Then
            MsgBox("تعداد واحد درس را مشخص کنيد")
            Exit Sub
        End If
        Dim dblVahed As Double
        ' Rejects text that does not parse and also a value of zero. For example, "0" fails and
        ' "3" passes.
        If Not Double.TryParse(Me.txtVahed.Text, dblVahed) OrElse dblVahed = 0 Then
            MsgBox("تعداد واحد درس را صحيح وارد کنيد")
            Exit Sub
        End If

        ' Tag is an Object. When it was never set it is Nothing, which VB compares as equal to "",
        ' so the form is in add mode.
        If Me.Tag = "" Then
            If Me.Insert(Me.txtId.Text, Me.txtName.Text, Me.cmbType.Text, Me.txtVahed.Text) Then
                MsgBox("اطلاعات درس با موفقيت ثبت شد")

                ' Clears the fields and returns focus to the id box so the next row can be typed
                ' at once. SelectedIndex 0 needs cmbType to hold at least one item.
                Me.txtId.Text = ""
                Me.txtName.Text = ""
                Me.cmbType.SelectedIndex = 0
                Me.txtVahed.Text = ""
                Me.txtId.Focus()
            End If
        Else
            If Me.Edit(Convert.ToString(Me.Tag), Me.txtId.Text, Me.txtName.Text, Me.cmbType.Text, _
                Me.txtVahed.Text) Then
                ' After a successful update the edit form closes.
                Me.Close()
            End If
        End If

    End Sub
    
    Private Sub frmAddDars_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Logs in with Windows integrated security to the University catalog. This must be set
        ' before Select_Dars runs below.
        Me.OleDbConnection1.ConnectionString = _
            "Integrated Security=SSPI;Initial Catalog=University;Provider=SQLOLEDB.1"


        If Me.Tag = "" Then
            Me.Text = "ثبت درس جديد"
        Else
            Me.Text = "ويرايش اطلاعات درس"
            If Not Me.Select_Dars(CStr(Me.Tag)) Then Me.btnOk.Enabled = False

        End If

    End Sub


    Private Sub txtId_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                    Handles txtId.TextChanged

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub txtVahed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles txtVahed.TextChanged

    End Sub

    Private Sub txtVahed_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles txtVahed.KeyPress
        ' Any key but a digit or Backspace is discarded.
        If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> ControlChars.Back Then
            ' Setting Handled stops the TextBox from inserting the character, so a decimal point
            ' cannot be typed.
            e.Handled = True
        End If
    End Sub

    Private Sub OleDbConnection1_InfoMessage(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbInfoMessageEventArgs) _
        Handles OleDbConnection1.InfoMessage

    End Sub

    Private Sub OleDbDataAdapter1_RowUpdated(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) _
        Handles OleDbDataAdapter1.RowUpdated

    End Sub

    Private Sub OleDbConnection2_InfoMessage(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbInfoMessageEventArgs)

    End Sub
End Class
