''' <summary>
''' Form that adds a new Barnameh row or edits an existing one in the University SQL Server
''' database. Which one depends on whether the form's Tag is empty or holds the row's Id. Every
''' query goes through OleDbDataAdapter1: Insert and Edit both rewrite its InsertCommand, and the
''' three Select functions rewrite its SelectCommand, so each method first replaces CommandText and
''' clears Parameters before binding its own values. The Dars and Ostad codes must each be confirmed
''' with their Ok button, which looks up the name and locks the field, and btnOk refuses to save
''' while either button is still enabled. Load sets the connection string before anything else runs.
''' </summary>
Public Class frmAddBarnameh

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Builds a four-placeholder INSERT and binds the values in the column order Dars, Ostad,
    ''' QuizDate, Zarfiyat. OleDb matches ? placeholders by position, not by the @ names, so the
    ''' AddWithValue order must follow the column list even though the argument list puts
    ''' strZarfiyat before strQuizDate. Returns False after showing the OleDb error, and True once
    ''' the row is written.
    ''' </summary>
    Private Function Insert(ByVal strDarsID As String, ByVal strOstadID As String, _
                        ByVal strZarfiyat As String, ByVal strQuizDate As String) As Boolean

        Me.OleDbDataAdapter1.InsertCommand.CommandText = _
                                    "INSERT INTO Barnameh ( Dars,Ostad,QuizDate, Zarfiyat ) " & _
                                        "VALUES ("

        OleDbDataAdapter1.InsertCommand.CommandText += "?"
        OleDbDataAdapter1.InsertCommand.CommandText += ",?,"

        OleDbDataAdapter1.InsertCommand.CommandText += "?,"

        OleDbDataAdapter1.InsertCommand.CommandText += "?)"

        ' Clears the parameters left on this shared command by the previous Insert or Edit call;
        ' without this, the old values would stay ahead of the new ones and be bound to the
        ' placeholders.
        OleDbDataAdapter1.InsertCommand.Parameters.Clear()
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@Dars", strDarsID)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@Ostad", strOstadID)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@QuizDate", strQuizDate)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@Zarfiyat", strZarfiyat)

        Try
            ' The connection is opened and closed by hand because ExecuteNonQuery, unlike Fill,
            ' needs an already open connection.
            Me.OleDbDataAdapter1.InsertCommand.Connection.Open()
            OleDbDataAdapter1.InsertCommand.ExecuteNonQuery()
            Me.OleDbDataAdapter1.InsertCommand.Connection.Close()
        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message)
            Me.OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Reuses InsertCommand to run an UPDATE of the row whose Id is strId. The Id value is added
    ''' last because its placeholder comes last, in the WHERE clause. Errors and the return value
    ''' are handled the same way as in Insert.
    ''' </summary>
    Private Function Edit(ByVal strId As String, ByVal strDarsID As String, _
                                        ByVal strOstadID As String, _
                                         ByVal strZarfiyat As String, ByVal strQuizDate As String) As Boolean

        Me.OleDbDataAdapter1.InsertCommand.CommandText = _
                                    "Update barnameh set "


        OleDbDataAdapter1.InsertCommand.CommandText += "Dars=?"
        OleDbDataAdapter1.InsertCommand.CommandText += ",Ostad=?"

        OleDbDataAdapter1.InsertCommand.CommandText += ",QuizDate=?"
        OleDbDataAdapter1.InsertCommand.CommandText += ",Zarfiyat=?"
        OleDbDataAdapter1.InsertCommand.CommandText += " Where Id=?"

        OleDbDataAdapter1.InsertCommand.Parameters.Clear()
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@Dars", strDarsID)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@Ostad", strOstadID)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@QuizDate", strQuizDate)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@Zarfiyat", strZarfiyat)
        OleDbDataAdapter1.InsertCommand.Parameters.AddWithValue("@Id", strId)

        Try
            Me.OleDbDataAdapter1.InsertCommand.Connection.Open()
            OleDbDataAdapter1.InsertCommand.ExecuteNonQuery()
            Me.OleDbDataAdapter1.InsertCommand.Connection.Close()
        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message)
            Me.OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Loads one Barnameh row joined to its Dars and Ostad rows and copies its fields into the text
    ''' boxes and labels. Because of the inner joins, a row whose Dars or Ostad has no match returns
    ''' nothing. That case returns False, just like an unknown Id or a query error.
    ''' </summary>
    Private Function Select_Barnameh(ByVal strID As String) As Boolean

        Me.OleDbDataAdapter1.SelectCommand.CommandText = _
                "SELECT Barnameh.ID,Barnameh.Dars, Dars.DarsName, Barnameh.Ostad, " & _
                                                            "[Ostad].[OstadName]+' '+[Ostad].[OstadFamily] AS OstadName, " & _
                                                            "Barnameh.zarfiyat, Barnameh.quizDate"

        OleDbDataAdapter1.SelectCommand.CommandText += " FROM (Barnameh INNER JOIN Dars ON Barnameh.Dars = Dars.DarsID) INNER JOIN Ostad ON Barnameh.Ostad = Ostad.OstadId "

        OleDbDataAdapter1.SelectCommand.CommandText += " where Barnameh.Id=?"

        OleDbDataAdapter1.SelectCommand.Parameters.Clear()
        OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("@Id", strID)

        Try
            ' Fill opens and closes the connection itself when it finds it closed.
            Me.OleDbDataAdapter1.Fill(DataSet11.Barnameh)
        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message)
            Me.OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return False
        End Try
        If DataSet11.Barnameh.Rows.Count = 0 Then Return False
        ' Only the first row is read, and Convert.ToString turns a DBNull field into an empty
        ' string.
        Me.txtDarsId.Text = Convert.ToString(DataSet11.Barnameh.Rows(0).Item("Dars"))
        Me.lblDArsName.Text = Convert.ToString(DataSet11.Barnameh.Rows(0).Item("DarsName"))
        Me.txtOstadId.Text = Convert.ToString(DataSet11.Barnameh.Rows(0).Item("ostad"))
        Me.lblOstadName.Text = Convert.ToString(DataSet11.Barnameh.Rows(0).Item("OstadName"))
        Me.txtQuizDate.Text = Convert.ToString(DataSet11.Barnameh.Rows(0).Item("QuizDate"))
        Me.txtZarfiyat.Text = Convert.ToString(DataSet11.Barnameh.Rows(0).Item("zarfiyat"))

        Return True
    End Function

    ''' <summary>
    ''' Returns the DarsName for a code, or an empty string when the code is unknown, the query
    ''' fails or the stored name is null. Callers treat any empty result as an invalid code.
    ''' </summary>
    Private Function Select_DarsName(ByVal strID As String) As String

        Me.OleDbDataAdapter1.SelectCommand.CommandText = _
                                                "Select * from Dars where DarsId=?"

        OleDbDataAdapter1.SelectCommand.Parameters.Clear()
        OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("@DarsId", strID)

        ' Clearing first stops a row from an earlier lookup from being read as Rows(0) when this
        ' lookup finds nothing.
        DataSet11.Dars.Clear()
        Try
            Me.OleDbDataAdapter1.Fill(DataSet11.Dars)
        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message)
            Me.OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return ""
        End Try
        If DataSet11.Dars.Rows.Count = 0 Then Return ""
        Return Convert.ToString(DataSet11.Dars.Rows(0).Item("DarsName"))
    End Function

    ''' <summary>
    ''' Same pattern as Select_DarsName, for Ostad. Name and family are joined with '+' in SQL, so
    ''' under SQL Server's default null handling a null in either part gives a null OstadName. That
    ''' comes back as an empty string and is rejected as an invalid code.
    ''' </summary>
    Private Function Select_OstadName(ByVal strID As String) As String

        Me.OleDbDataAdapter1.SelectCommand.CommandText = _
                                                "Select OstadId, OstadName+' '+OstadFamily  as OstadName from Ostad where OstadId=?"

        OleDbDataAdapter1.SelectCommand.Parameters.Clear()
        OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("@OstadId", strID)

        DataSet11.Ostad.Clear()
        Try
            Me.OleDbDataAdapter1.Fill(DataSet11.Ostad)
        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message)
            Me.OleDbDataAdapter1.InsertCommand.Connection.Close()
            Return ""
        End Try
        If DataSet11.Ostad.Rows.Count = 0 Then Return ""
        Return Convert.ToString(DataSet11.Ostad.Rows(0).Item("OstadName"))
    End Function

    ''' <summary>
    ''' Validates the inputs, then inserts when Tag is empty or updates the row whose Id is in Tag.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If txtDarsId.Text = "" Then MsgBox("کد درس را وارد کنيد") : Exit Sub
        If txtOstadId.Text = "" Then MsgBox("کد استاد را وارد کنيد") : Exit Sub
        If txtZarfiyat.Text = "" Then MsgBox("ظرفیت کلاس را مشخص کنيد") : Exit Sub
        Dim dblZarfiyat As Double
        ' TryParse rejects any non-numeric text, and the zero test rejects entries such as "0" or
        ' "000"; "25" parses to 25 and passes.
        If Not Double.TryParse(txtZarfiyat.Text, dblZarfiyat) OrElse dblZarfiyat = 0 Then
            MsgBox("ظرفیت کلاس را صحيح وارد کنيد")
            Exit Sub
        End If
        ' An enabled Ok button means that code has not been confirmed by its lookup since the form
        ' was last reset, so saving is refused.
        If btnDarsID_Ok.Enabled Or btnOstadId_Ok.Enabled Then
            MsgBox("پس از تغییر کد درس یا کد درس باید دکمه ی تایید را کلیک کنید")
            Exit Sub
        End If

        If Me.Tag = "" Then
            If Insert(txtDarsId.Text, txtOstadId.Text, txtZarfiyat.Text, txtQuizDate.Text) Then
                MsgBox("اطلاعات با موفقيت ثبت شد")
                ' After a successful insert, the cancel handler is reused to clear the fields and
                ' unlock both lookups for the next entry. On failure the entered values stay in
                ' place.
                Call btnCancel_Click(sender, e)
                Exit Sub
            End If
        Else
            ' In edit mode the form closes only when the update succeeds.
            If Edit(Convert.ToString(Me.Tag), txtDarsId.Text, _
                                        txtOstadId.Text, _
                                         txtZarfiyat.Text, txtQuizDate.Text) Then Me.Close()

        End If

    End Sub

    Private Sub frmAddBarnameh_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Uses integrated Windows authentication against the University database through the
        ' SQLOLEDB provider; it is set here, before any lookup can run.
        OleDbConnection1.ConnectionString = "Integrated Security=SSPI;Initial Catalog=University;Provider=SQLOLEDB.1"

        ' An empty or unset Tag selects add mode, since in VB a Nothing Tag compares equal to an
        ' empty string.
        If Me.Tag = "" Then
            Me.Text = "تعیین برنامه درسی"

        Else
            Me.Text = "ويرايش برنامه درس"
            ' If the row cannot be loaded, saving is disabled so that an update cannot target an
            ' Id that returned nothing.
            If Not Select_Barnameh(Me.Tag) Then
                Me.btnOk.Enabled = False
            End If

        End If

    End Sub

    Private Sub txtZarfiyat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZarfiyat.KeyPress
        ' Lets only digits and backspace through; every other key is dropped by setting Handled.
        If (Not Char.IsDigit(e.KeyChar)) And (e.KeyChar <> ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Confirms the Ostad code: when a name is found it is shown, and both the text box and this
    ''' button are locked, which btnOk checks before saving.
    ''' </summary>
    Private Sub btnOstadId_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOstadId_Ok.Click
        Dim str As String = Select_OstadName(txtOstadId.Text)
        If str = "" Then MsgBox("کد استاد معتبر نیست") : Exit Sub
        Me.lblOstadName.Text = str
        Me.btnOstadId_Ok.Enabled = False
        Me.txtOstadId.Enabled = False
    End Sub

    ''' <summary>
    ''' Confirms the Dars code the same way, locking the field and button only when a name is found.
    ''' </summary>
    Private Sub btnDarsID_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDarsID_Ok.Click
        Dim str As String = Select_DarsName(txtDarsId.Text)
        If str = "" Then MsgBox("کد درس معتبر نیست") : Exit Sub
        lblDArsName.Text = str
        Me.btnDarsID_Ok.Enabled = False
        Me.txtDarsId.Enabled = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' In add mode this resets the form for a new entry and unlocks both code fields; in edit
        ' mode it only closes the form.
        If Me.Tag = "" Then
            Me.txtDarsId.Text = ""
            txtDarsId.Enabled = True
            btnDarsID_Ok.Enabled = True
            txtOstadId.Text = ""
            btnOstadId_Ok.Enabled = True
            txtOstadId.Enabled = True

            Me.txtQuizDate.Text = ""
            Me.txtZarfiyat.Text = ""
            txtDarsId.Focus()
        Else
            Me.Close()
        End If

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub


End Class
