<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Setup_Header
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Setup_Header))
        Me.Button11 = New System.Windows.Forms.Button()
        Me.T_Col5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Col4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Col3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Col2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Col1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.B_Col1 = New System.Windows.Forms.Button()
        Me.B_Col2 = New System.Windows.Forms.Button()
        Me.B_Col4 = New System.Windows.Forms.Button()
        Me.B_Col3 = New System.Windows.Forms.Button()
        Me.B_Col5 = New System.Windows.Forms.Button()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.T_Col10 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Col9 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_Col8 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_Col7 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_Col6 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.T_Col14 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.T_Col13 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.T_Col12 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_Col11 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button11
        '
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button11.FlatAppearance.BorderSize = 4
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(437, 530)
        Me.Button11.BackColor = System.Drawing.Color.Gray
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(120, 43)
        Me.Button11.TabIndex = 223
        Me.Button11.Text = "Close"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'T_Col5
        '
        Me.T_Col5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col5.Location = New System.Drawing.Point(96, 327)
        Me.T_Col5.Name = "T_Col5"
        Me.T_Col5.Size = New System.Drawing.Size(203, 22)
        Me.T_Col5.TabIndex = 232
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(12, 324)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 16)
        Me.Label6.TabIndex = 233
        Me.Label6.Text = "COLUMN 5"
        '
        'T_Col4
        '
        Me.T_Col4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col4.Location = New System.Drawing.Point(96, 260)
        Me.T_Col4.Name = "T_Col4"
        Me.T_Col4.Size = New System.Drawing.Size(203, 22)
        Me.T_Col4.TabIndex = 230
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 257)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 16)
        Me.Label3.TabIndex = 231
        Me.Label3.Text = "COLUMN 4"
        '
        'T_Col3
        '
        Me.T_Col3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col3.Location = New System.Drawing.Point(96, 193)
        Me.T_Col3.Name = "T_Col3"
        Me.T_Col3.Size = New System.Drawing.Size(203, 22)
        Me.T_Col3.TabIndex = 228
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(12, 190)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 16)
        Me.Label4.TabIndex = 229
        Me.Label4.Text = "COLUMN 3"
        '
        'T_Col2
        '
        Me.T_Col2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col2.Location = New System.Drawing.Point(96, 126)
        Me.T_Col2.Name = "T_Col2"
        Me.T_Col2.Size = New System.Drawing.Size(203, 22)
        Me.T_Col2.TabIndex = 226
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 16)
        Me.Label2.TabIndex = 227
        Me.Label2.Text = "COLUMN 2"
        '
        'T_Col1
        '
        Me.T_Col1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col1.Location = New System.Drawing.Point(96, 59)
        Me.T_Col1.Name = "T_Col1"
        Me.T_Col1.Size = New System.Drawing.Size(203, 22)
        Me.T_Col1.TabIndex = 224
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 16)
        Me.Label1.TabIndex = 225
        Me.Label1.Text = "COLUMN 1"
        '
        'B_Col1
        '
        Me.B_Col1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Col1.FlatAppearance.BorderSize = 4
        Me.B_Col1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Col1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Col1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Col1.ForeColor = System.Drawing.Color.White
        Me.B_Col1.Location = New System.Drawing.Point(323, 53)
        Me.B_Col1.BackColor = System.Drawing.Color.Gray
        Me.B_Col1.Name = "B_Col1"
        Me.B_Col1.Size = New System.Drawing.Size(120, 43)
        Me.B_Col1.TabIndex = 234
        Me.B_Col1.Text = "Update"
        Me.B_Col1.UseVisualStyleBackColor = True
        '
        'B_Col2
        '
        Me.B_Col2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Col2.FlatAppearance.BorderSize = 4
        Me.B_Col2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Col2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Col2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Col2.ForeColor = System.Drawing.Color.White
        Me.B_Col2.Location = New System.Drawing.Point(323, 120)
        Me.B_Col2.BackColor = System.Drawing.Color.Gray
        Me.B_Col2.Name = "B_Col2"
        Me.B_Col2.Size = New System.Drawing.Size(120, 43)
        Me.B_Col2.TabIndex = 235
        Me.B_Col2.Text = "Update"
        Me.B_Col2.UseVisualStyleBackColor = True
        '
        'B_Col4
        '
        Me.B_Col4.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Col4.FlatAppearance.BorderSize = 4
        Me.B_Col4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Col4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Col4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Col4.ForeColor = System.Drawing.Color.White
        Me.B_Col4.Location = New System.Drawing.Point(323, 254)
        Me.B_Col4.BackColor = System.Drawing.Color.Gray
        Me.B_Col4.Name = "B_Col4"
        Me.B_Col4.Size = New System.Drawing.Size(120, 43)
        Me.B_Col4.TabIndex = 237
        Me.B_Col4.Text = "Update"
        Me.B_Col4.UseVisualStyleBackColor = True
        '
        'B_Col3
        '
        Me.B_Col3.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Col3.FlatAppearance.BorderSize = 4
        Me.B_Col3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Col3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Col3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Col3.ForeColor = System.Drawing.Color.White
        Me.B_Col3.Location = New System.Drawing.Point(323, 187)
        Me.B_Col3.BackColor = System.Drawing.Color.Gray
        Me.B_Col3.Name = "B_Col3"
        Me.B_Col3.Size = New System.Drawing.Size(120, 43)
        Me.B_Col3.TabIndex = 236
        Me.B_Col3.Text = "Update"
        Me.B_Col3.UseVisualStyleBackColor = True
        '
        'B_Col5
        '
        Me.B_Col5.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Col5.FlatAppearance.BorderSize = 4
        Me.B_Col5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Col5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Col5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Col5.ForeColor = System.Drawing.Color.White
        Me.B_Col5.Location = New System.Drawing.Point(323, 321)
        Me.B_Col5.BackColor = System.Drawing.Color.Gray
        Me.B_Col5.Name = "B_Col5"
        Me.B_Col5.Size = New System.Drawing.Size(120, 43)
        Me.B_Col5.TabIndex = 238
        Me.B_Col5.Text = "Update"
        Me.B_Col5.UseVisualStyleBackColor = True
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(34, 12)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.Size = New System.Drawing.Size(39, 26)
        Me.DG_Temp.TabIndex = 239
        Me.DG_Temp.Visible = False
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button1.FlatAppearance.BorderSize = 4
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(820, 183)
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 43)
        Me.Button1.TabIndex = 254
        Me.Button1.Text = "Update"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button2.FlatAppearance.BorderSize = 4
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(820, 116)
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 43)
        Me.Button2.TabIndex = 253
        Me.Button2.Text = "Update"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button3.FlatAppearance.BorderSize = 4
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(820, 49)
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 43)
        Me.Button3.TabIndex = 252
        Me.Button3.Text = "Update"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button4.FlatAppearance.BorderSize = 4
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(323, 457)
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 43)
        Me.Button4.TabIndex = 251
        Me.Button4.Text = "Update"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button5.FlatAppearance.BorderSize = 4
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(323, 390)
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 43)
        Me.Button5.TabIndex = 250
        Me.Button5.Text = "Update"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'T_Col10
        '
        Me.T_Col10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col10.Location = New System.Drawing.Point(593, 189)
        Me.T_Col10.Name = "T_Col10"
        Me.T_Col10.Size = New System.Drawing.Size(203, 22)
        Me.T_Col10.TabIndex = 248
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(509, 190)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 16)
        Me.Label5.TabIndex = 249
        Me.Label5.Text = "COLUMN 10"
        '
        'T_Col9
        '
        Me.T_Col9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col9.Location = New System.Drawing.Point(593, 122)
        Me.T_Col9.Name = "T_Col9"
        Me.T_Col9.Size = New System.Drawing.Size(203, 22)
        Me.T_Col9.TabIndex = 246
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(509, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 16)
        Me.Label7.TabIndex = 247
        Me.Label7.Text = "COLUMN 9"
        '
        'T_Col8
        '
        Me.T_Col8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col8.Location = New System.Drawing.Point(593, 55)
        Me.T_Col8.Name = "T_Col8"
        Me.T_Col8.Size = New System.Drawing.Size(203, 22)
        Me.T_Col8.TabIndex = 244
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(509, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 16)
        Me.Label8.TabIndex = 245
        Me.Label8.Text = "COLUMN 8"
        '
        'T_Col7
        '
        Me.T_Col7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col7.Location = New System.Drawing.Point(96, 463)
        Me.T_Col7.Name = "T_Col7"
        Me.T_Col7.Size = New System.Drawing.Size(203, 22)
        Me.T_Col7.TabIndex = 242
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(12, 464)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 16)
        Me.Label9.TabIndex = 243
        Me.Label9.Text = "COLUMN 7"
        '
        'T_Col6
        '
        Me.T_Col6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col6.Location = New System.Drawing.Point(96, 396)
        Me.T_Col6.Name = "T_Col6"
        Me.T_Col6.Size = New System.Drawing.Size(203, 22)
        Me.T_Col6.TabIndex = 240
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(12, 397)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 16)
        Me.Label10.TabIndex = 241
        Me.Label10.Text = "COLUMN 6"
        '
        'Button6
        '
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button6.FlatAppearance.BorderSize = 4
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(820, 464)
        Me.Button6.BackColor = System.Drawing.Color.Gray
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 43)
        Me.Button6.TabIndex = 266
        Me.Button6.Text = "Update"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button7.FlatAppearance.BorderSize = 4
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(820, 390)
        Me.Button7.BackColor = System.Drawing.Color.Gray
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(120, 43)
        Me.Button7.TabIndex = 265
        Me.Button7.Text = "Update"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'T_Col14
        '
        Me.T_Col14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col14.Location = New System.Drawing.Point(593, 461)
        Me.T_Col14.Name = "T_Col14"
        Me.T_Col14.Size = New System.Drawing.Size(203, 22)
        Me.T_Col14.TabIndex = 263
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(509, 464)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 16)
        Me.Label11.TabIndex = 264
        Me.Label11.Text = "COLUMN 14"
        '
        'T_Col13
        '
        Me.T_Col13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col13.Location = New System.Drawing.Point(593, 394)
        Me.T_Col13.Name = "T_Col13"
        Me.T_Col13.Size = New System.Drawing.Size(203, 22)
        Me.T_Col13.TabIndex = 261
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(509, 397)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 16)
        Me.Label12.TabIndex = 262
        Me.Label12.Text = "COLUMN 13"
        '
        'Button8
        '
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button8.FlatAppearance.BorderSize = 4
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(820, 317)
        Me.Button8.BackColor = System.Drawing.Color.Gray
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(120, 43)
        Me.Button8.TabIndex = 260
        Me.Button8.Text = "Update"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button9.FlatAppearance.BorderSize = 4
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(820, 250)
        Me.Button9.BackColor = System.Drawing.Color.Gray
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(120, 43)
        Me.Button9.TabIndex = 259
        Me.Button9.Text = "Update"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'T_Col12
        '
        Me.T_Col12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col12.Location = New System.Drawing.Point(593, 321)
        Me.T_Col12.Name = "T_Col12"
        Me.T_Col12.Size = New System.Drawing.Size(203, 22)
        Me.T_Col12.TabIndex = 257
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(509, 324)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 16)
        Me.Label13.TabIndex = 258
        Me.Label13.Text = "COLUMN 12"
        '
        'T_Col11
        '
        Me.T_Col11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Col11.Location = New System.Drawing.Point(593, 254)
        Me.T_Col11.Name = "T_Col11"
        Me.T_Col11.Size = New System.Drawing.Size(203, 22)
        Me.T_Col11.TabIndex = 255
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(509, 257)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 16)
        Me.Label14.TabIndex = 256
        Me.Label14.Text = "COLUMN 11"
        '
        'Frm_Setup_Header
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1012, 585)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.T_Col14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.T_Col13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.T_Col12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.T_Col11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.T_Col10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Col9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Col8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.T_Col7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.T_Col6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.B_Col5)
        Me.Controls.Add(Me.B_Col4)
        Me.Controls.Add(Me.B_Col3)
        Me.Controls.Add(Me.B_Col2)
        Me.Controls.Add(Me.B_Col1)
        Me.Controls.Add(Me.T_Col5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Col4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Col3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Col2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Col1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button11)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frm_Setup_Header"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup -> Header Grid"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents T_Col5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents T_Col4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Col3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_Col2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Col1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents B_Col1 As System.Windows.Forms.Button
    Friend WithEvents B_Col2 As System.Windows.Forms.Button
    Friend WithEvents B_Col4 As System.Windows.Forms.Button
    Friend WithEvents B_Col3 As System.Windows.Forms.Button
    Friend WithEvents B_Col5 As System.Windows.Forms.Button
    Friend WithEvents DG_Temp As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents T_Col10 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_Col9 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_Col8 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents T_Col7 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents T_Col6 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents T_Col14 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents T_Col13 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents T_Col12 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents T_Col11 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
