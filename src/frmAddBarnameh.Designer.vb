Partial Class frmAddBarnameh
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents DataSet11 As University.DataSet1
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDarsId As System.Windows.Forms.TextBox
    Friend WithEvents txtOstadId As System.Windows.Forms.TextBox
    Friend WithEvents lblDArsName As System.Windows.Forms.Label
    Friend WithEvents lblOstadName As System.Windows.Forms.Label
    Friend WithEvents txtZarfiyat As System.Windows.Forms.TextBox
    Friend WithEvents txtQuizDate As System.Windows.Forms.TextBox
    Friend WithEvents btnOstadId_Ok As System.Windows.Forms.Button
    Friend WithEvents btnDarsID_Ok As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnOstadId_Ok = New System.Windows.Forms.Button
        Me.btnDarsID_Ok = New System.Windows.Forms.Button
        Me.txtQuizDate = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtZarfiyat = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblOstadName = New System.Windows.Forms.Label
        Me.lblDArsName = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtOstadId = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDarsId = New System.Windows.Forms.TextBox
        Me.label1 = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.DataSet11 = New University.DataSet1
        Me.btnCancel = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)
        Me.GroupBox1.Controls.Add(Me.btnOstadId_Ok)
        Me.GroupBox1.Controls.Add(Me.btnDarsID_Ok)
        Me.GroupBox1.Controls.Add(Me.txtQuizDate)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtZarfiyat)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.lblOstadName)
        Me.GroupBox1.Controls.Add(Me.lblDArsName)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtOstadId)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtDarsId)
        Me.GroupBox1.Controls.Add(Me.label1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(17, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 248)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'btnOstadId_Ok
        '
        Me.btnOstadId_Ok.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOstadId_Ok.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnOstadId_Ok.Location = New System.Drawing.Point(80, 96)
        Me.btnOstadId_Ok.Name = "btnOstadId_Ok"
        Me.btnOstadId_Ok.Size = New System.Drawing.Size(40, 22)
        Me.btnOstadId_Ok.TabIndex = 3
        Me.btnOstadId_Ok.Text = "تایید"
        '
        'btnDarsID_Ok
        '
        Me.btnDarsID_Ok.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnDarsID_Ok.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDarsID_Ok.Location = New System.Drawing.Point(80, 32)
        Me.btnDarsID_Ok.Name = "btnDarsID_Ok"
        Me.btnDarsID_Ok.Size = New System.Drawing.Size(40, 22)
        Me.btnDarsID_Ok.TabIndex = 1
        Me.btnDarsID_Ok.Text = "تایید"
        '
        'txtQuizDate
        '
        Me.txtQuizDate.Location = New System.Drawing.Point(128, 200)
        Me.txtQuizDate.MaxLength = 10
        Me.txtQuizDate.Name = "txtQuizDate"
        Me.txtQuizDate.Size = New System.Drawing.Size(120, 23)
        Me.txtQuizDate.TabIndex = 5
        Me.txtQuizDate.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(216, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 23)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "تاریخ امتحان"
        '
        'txtZarfiyat
        '
        Me.txtZarfiyat.Location = New System.Drawing.Point(128, 160)
        Me.txtZarfiyat.MaxLength = 3
        Me.txtZarfiyat.Name = "txtZarfiyat"
        Me.txtZarfiyat.Size = New System.Drawing.Size(120, 23)
        Me.txtZarfiyat.TabIndex = 4
        Me.txtZarfiyat.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(216, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 23)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "ظرفیت کلاس"
        '
        'lblOstadName
        '
        Me.lblOstadName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblOstadName.ForeColor = System.Drawing.Color.Firebrick
        Me.lblOstadName.Location = New System.Drawing.Point(56, 128)
        Me.lblOstadName.Name = "lblOstadName"
        Me.lblOstadName.Size = New System.Drawing.Size(192, 23)
        Me.lblOstadName.TabIndex = 28
        '
        'lblDArsName
        '
        Me.lblDArsName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblDArsName.ForeColor = System.Drawing.Color.Firebrick
        Me.lblDArsName.Location = New System.Drawing.Point(56, 64)
        Me.lblDArsName.Name = "lblDArsName"
        Me.lblDArsName.Size = New System.Drawing.Size(192, 23)
        Me.lblDArsName.TabIndex = 27
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(264, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(64, 23)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "نام استاد:"
        '
        'txtOstadId
        '
        Me.txtOstadId.Location = New System.Drawing.Point(128, 96)
        Me.txtOstadId.MaxLength = 10
        Me.txtOstadId.Name = "txtOstadId"
        Me.txtOstadId.Size = New System.Drawing.Size(120, 23)
        Me.txtOstadId.TabIndex = 2
        Me.txtOstadId.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(216, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 23)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "کد استاد"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(256, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 23)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "نام درس :"
        '
        'txtDarsId
        '
        Me.txtDarsId.Location = New System.Drawing.Point(128, 32)
        Me.txtDarsId.MaxLength = 10
        Me.txtDarsId.Name = "txtDarsId"
        Me.txtDarsId.Size = New System.Drawing.Size(120, 23)
        Me.txtDarsId.TabIndex = 0
        Me.txtDarsId.Text = ""
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(216, 32)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(112, 23)
        Me.label1.TabIndex = 14
        Me.label1.Text = "کد درس"
        '
        'btnExit
        '
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnExit.Location = New System.Drawing.Point(45, 264)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(96, 24)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "خروج"
        '
        'btnOk
        '
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOk.Location = New System.Drawing.Point(253, 264)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(88, 24)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "ثبت"
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Data Source=""University.mdb"";Provider=""Microsoft.Jet.OLEDB.4.0"""
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Dars", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("DarsID", "DarsID"), New System.Data.Common.DataColumnMapping("DarsName", "DarsName"), New System.Data.Common.DataColumnMapping("type", "type"), New System.Data.Common.DataColumnMapping("Vahed", "Vahed")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbCommand2
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT DarsID, DarsName, type, Vahed FROM Dars"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbCommand2
        '
        Me.OleDbCommand2.Connection = Me.OleDbConnection1
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.Locale = New System.Globalization.CultureInfo("fa-IR")
        '
        'btnCancel
        '
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCancel.Location = New System.Drawing.Point(149, 264)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "انصراف"
        '
        'frmAddBarnameh
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(386, 304)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAddBarnameh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "معرفی برنامه درسی"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
