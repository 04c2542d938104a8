<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_LookUp_Appointment
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Mobile = New DevExpress.XtraEditors.TextEdit()
        Me.T_Code = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Remarks = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Name = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DG_Clients = New System.Windows.Forms.DataGridView()
        Me.ClientTableAdapter = New POS.DataSet1TableAdapters.ClientsTableAdapter()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.CreateNew = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.T_Mobile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Remarks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Clients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(-40, 180)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 17)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Code:"
        '
        'T_Mobile
        '
        Me.T_Mobile.Location = New System.Drawing.Point(425, 59)
        Me.T_Mobile.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Mobile.Name = "T_Mobile"
        Me.T_Mobile.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.T_Mobile.Properties.Appearance.Options.UseFont = True
        Me.T_Mobile.Size = New System.Drawing.Size(400, 26)
        Me.T_Mobile.TabIndex = 1
        '
        'T_Code
        '
        Me.T_Code.Location = New System.Drawing.Point(425, 139)
        Me.T_Code.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Code.Name = "T_Code"
        Me.T_Code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.T_Code.Properties.Appearance.Options.UseFont = True
        Me.T_Code.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.T_Code.Size = New System.Drawing.Size(400, 26)
        Me.T_Code.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 100)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(289, 20)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "CLIENT REMARKS / REFERENCE"
        '
        'T_Remarks
        '
        Me.T_Remarks.Location = New System.Drawing.Point(425, 96)
        Me.T_Remarks.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.T_Remarks.Properties.Appearance.Options.UseFont = True
        Me.T_Remarks.Size = New System.Drawing.Size(400, 26)
        Me.T_Remarks.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 63)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 20)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "MOBILE"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 26)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 20)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "NAME"
        '
        'T_Name
        '
        Me.T_Name.EnterMoveNextControl = True
        Me.T_Name.Location = New System.Drawing.Point(425, 22)
        Me.T_Name.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Name.Name = "T_Name"
        Me.T_Name.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.T_Name.Properties.Appearance.Options.UseFont = True
        Me.T_Name.Size = New System.Drawing.Size(400, 26)
        Me.T_Name.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(17, 143)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 20)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "CODE"
        '
        'DG_Clients
        '
        Me.DG_Clients.AllowUserToAddRows = False
        Me.DG_Clients.AllowUserToResizeColumns = False
        Me.DG_Clients.AllowUserToResizeRows = False
        Me.DG_Clients.BackgroundColor = System.Drawing.Color.White
        Me.DG_Clients.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Clients.GridColor = System.Drawing.Color.White
        Me.DG_Clients.Location = New System.Drawing.Point(15, 180)
        Me.DG_Clients.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Clients.Name = "DG_Clients"
        Me.DG_Clients.RowHeadersVisible = False
        Me.DG_Clients.RowHeadersWidth = 51
        Me.DG_Clients.Size = New System.Drawing.Size(1036, 321)
        Me.DG_Clients.TabIndex = 23
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B_Search.Location = New System.Drawing.Point(844, 23)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(207, 58)
        Me.B_Search.TabIndex = 627
        Me.B_Search.Text = "SEARCH"
        Me.B_Search.UseVisualStyleBackColor = False
        '
        'CreateNew
        '
        Me.CreateNew.BackColor = System.Drawing.Color.Gray
        Me.CreateNew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CreateNew.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.CreateNew.FlatAppearance.BorderSize = 0
        Me.CreateNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreateNew.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateNew.ForeColor = System.Drawing.Color.White
        Me.CreateNew.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CreateNew.Location = New System.Drawing.Point(57, 531)
        Me.CreateNew.Margin = New System.Windows.Forms.Padding(4)
        Me.CreateNew.Name = "CreateNew"
        Me.CreateNew.Size = New System.Drawing.Size(207, 58)
        Me.CreateNew.TabIndex = 628
        Me.CreateNew.Text = "CREATE NEW"
        Me.CreateNew.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(844, 531)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(207, 58)
        Me.Button2.TabIndex = 629
        Me.Button2.Text = "CANCEL"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Frm_LookUp_Appointment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1064, 602)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CreateNew)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.DG_Clients)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Mobile)
        Me.Controls.Add(Me.T_Code)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Remarks)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Name)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(661, 635)
        Me.Name = "Frm_LookUp_Appointment"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Search Client"
        CType(Me.T_Mobile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Remarks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Clients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Mobile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T_Code As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Remarks As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents T_Name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As Label
    Friend WithEvents ClientTableAdapter As DataSet1TableAdapters.ClientsTableAdapter
    Friend WithEvents DG_Clients As DataGridView
    Friend WithEvents B_Search As Button
    Friend WithEvents CreateNew As Button
    Friend WithEvents Button2 As Button
End Class
