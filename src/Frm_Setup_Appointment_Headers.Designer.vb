<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Setup_Appointment_Headers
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
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.T_Col1 = New System.Windows.Forms.ComboBox()
        Me.T_Col2 = New System.Windows.Forms.ComboBox()
        Me.T_Col4 = New System.Windows.Forms.ComboBox()
        Me.T_Col3 = New System.Windows.Forms.ComboBox()
        Me.T_Col5 = New System.Windows.Forms.ComboBox()
        Me.T_Col10 = New System.Windows.Forms.ComboBox()
        Me.T_Col9 = New System.Windows.Forms.ComboBox()
        Me.T_Col8 = New System.Windows.Forms.ComboBox()
        Me.T_Col7 = New System.Windows.Forms.ComboBox()
        Me.T_Col6 = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.T_Col15 = New System.Windows.Forms.ComboBox()
        Me.T_Col14 = New System.Windows.Forms.ComboBox()
        Me.T_Col13 = New System.Windows.Forms.ComboBox()
        Me.T_Col12 = New System.Windows.Forms.ComboBox()
        Me.T_Col11 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.T_Col20 = New System.Windows.Forms.ComboBox()
        Me.T_Col19 = New System.Windows.Forms.ComboBox()
        Me.T_Col18 = New System.Windows.Forms.ComboBox()
        Me.T_Col17 = New System.Windows.Forms.ComboBox()
        Me.T_Col16 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel1.SuspendLayout
        Me.Panel2.SuspendLayout
        Me.Panel3.SuspendLayout
        Me.Panel4.SuspendLayout
        Me.SuspendLayout
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(4, 341)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 20)
        Me.Label5.TabIndex = 293
        Me.Label5.Text = "COLUMN 10"
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(4, 257)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 20)
        Me.Label7.TabIndex = 291
        Me.Label7.Text = "COLUMN 9"
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(4, 174)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 20)
        Me.Label8.TabIndex = 289
        Me.Label8.Text = "COLUMN 8"
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(4, 90)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 20)
        Me.Label9.TabIndex = 287
        Me.Label9.Text = "COLUMN 7"
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(4, 6)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 20)
        Me.Label10.TabIndex = 285
        Me.Label10.Text = "COLUMN 6"
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(53, 9)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(52, 32)
        Me.DG_Temp.TabIndex = 283
        Me.DG_Temp.Visible = false
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(4, 338)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 20)
        Me.Label6.TabIndex = 277
        Me.Label6.Text = "COLUMN 5"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 256)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 20)
        Me.Label3.TabIndex = 275
        Me.Label3.Text = "COLUMN 4"
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(4, 174)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 20)
        Me.Label4.TabIndex = 273
        Me.Label4.Text = "COLUMN 3"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(4, 91)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 20)
        Me.Label2.TabIndex = 271
        Me.Label2.Text = "COLUMN 2"
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(4, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 20)
        Me.Label1.TabIndex = 269
        Me.Label1.Text = "COLUMN 1"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Gray
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(959, 528)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(160, 53)
        Me.Button11.TabIndex = 267
        Me.Button11.Text = "Close"
        Me.Button11.UseVisualStyleBackColor = false
        '
        'DG
        '
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(172, 15)
        Me.DG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersWidth = 51
        Me.DG.Size = New System.Drawing.Size(52, 32)
        Me.DG.TabIndex = 299
        Me.DG.Visible = false
        '
        'T_Col1
        '
        Me.T_Col1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col1.ForeColor = System.Drawing.Color.Black
        Me.T_Col1.FormattingEnabled = true
        Me.T_Col1.Location = New System.Drawing.Point(9, 33)
        Me.T_Col1.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col1.Name = "T_Col1"
        Me.T_Col1.Size = New System.Drawing.Size(272, 27)
        Me.T_Col1.TabIndex = 310
        '
        'T_Col2
        '
        Me.T_Col2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col2.ForeColor = System.Drawing.Color.Black
        Me.T_Col2.FormattingEnabled = true
        Me.T_Col2.Location = New System.Drawing.Point(9, 116)
        Me.T_Col2.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col2.Name = "T_Col2"
        Me.T_Col2.Size = New System.Drawing.Size(272, 27)
        Me.T_Col2.TabIndex = 311
        '
        'T_Col4
        '
        Me.T_Col4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col4.ForeColor = System.Drawing.Color.Black
        Me.T_Col4.FormattingEnabled = true
        Me.T_Col4.Location = New System.Drawing.Point(9, 281)
        Me.T_Col4.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col4.Name = "T_Col4"
        Me.T_Col4.Size = New System.Drawing.Size(272, 27)
        Me.T_Col4.TabIndex = 313
        '
        'T_Col3
        '
        Me.T_Col3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col3.ForeColor = System.Drawing.Color.Black
        Me.T_Col3.FormattingEnabled = true
        Me.T_Col3.Location = New System.Drawing.Point(9, 198)
        Me.T_Col3.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col3.Name = "T_Col3"
        Me.T_Col3.Size = New System.Drawing.Size(272, 27)
        Me.T_Col3.TabIndex = 312
        '
        'T_Col5
        '
        Me.T_Col5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col5.ForeColor = System.Drawing.Color.Black
        Me.T_Col5.FormattingEnabled = true
        Me.T_Col5.Location = New System.Drawing.Point(9, 358)
        Me.T_Col5.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col5.Name = "T_Col5"
        Me.T_Col5.Size = New System.Drawing.Size(272, 27)
        Me.T_Col5.TabIndex = 314
        '
        'T_Col10
        '
        Me.T_Col10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col10.ForeColor = System.Drawing.Color.Black
        Me.T_Col10.FormattingEnabled = true
        Me.T_Col10.Location = New System.Drawing.Point(8, 366)
        Me.T_Col10.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col10.Name = "T_Col10"
        Me.T_Col10.Size = New System.Drawing.Size(237, 27)
        Me.T_Col10.TabIndex = 319
        '
        'T_Col9
        '
        Me.T_Col9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col9.ForeColor = System.Drawing.Color.Black
        Me.T_Col9.FormattingEnabled = true
        Me.T_Col9.Location = New System.Drawing.Point(8, 281)
        Me.T_Col9.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col9.Name = "T_Col9"
        Me.T_Col9.Size = New System.Drawing.Size(237, 27)
        Me.T_Col9.TabIndex = 318
        '
        'T_Col8
        '
        Me.T_Col8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col8.ForeColor = System.Drawing.Color.Black
        Me.T_Col8.FormattingEnabled = true
        Me.T_Col8.Location = New System.Drawing.Point(8, 198)
        Me.T_Col8.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col8.Name = "T_Col8"
        Me.T_Col8.Size = New System.Drawing.Size(237, 27)
        Me.T_Col8.TabIndex = 317
        '
        'T_Col7
        '
        Me.T_Col7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col7.ForeColor = System.Drawing.Color.Black
        Me.T_Col7.FormattingEnabled = true
        Me.T_Col7.Location = New System.Drawing.Point(8, 111)
        Me.T_Col7.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col7.Name = "T_Col7"
        Me.T_Col7.Size = New System.Drawing.Size(237, 27)
        Me.T_Col7.TabIndex = 316
        '
        'T_Col6
        '
        Me.T_Col6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col6.ForeColor = System.Drawing.Color.Black
        Me.T_Col6.FormattingEnabled = true
        Me.T_Col6.Location = New System.Drawing.Point(8, 28)
        Me.T_Col6.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col6.Name = "T_Col6"
        Me.T_Col6.Size = New System.Drawing.Size(237, 27)
        Me.T_Col6.TabIndex = 315
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Gray
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(172, 528)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 53)
        Me.Button6.TabIndex = 320
        Me.Button6.Text = "Save"
        Me.Button6.UseVisualStyleBackColor = false
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(469, 11)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(295, 31)
        Me.Label11.TabIndex = 321
        Me.Label11.Text = "Appointment Headers"
        '
        'T_Col15
        '
        Me.T_Col15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col15.ForeColor = System.Drawing.Color.Black
        Me.T_Col15.FormattingEnabled = true
        Me.T_Col15.Location = New System.Drawing.Point(16, 368)
        Me.T_Col15.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col15.Name = "T_Col15"
        Me.T_Col15.Size = New System.Drawing.Size(239, 27)
        Me.T_Col15.TabIndex = 331
        '
        'T_Col14
        '
        Me.T_Col14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col14.ForeColor = System.Drawing.Color.Black
        Me.T_Col14.FormattingEnabled = true
        Me.T_Col14.Location = New System.Drawing.Point(16, 283)
        Me.T_Col14.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col14.Name = "T_Col14"
        Me.T_Col14.Size = New System.Drawing.Size(239, 27)
        Me.T_Col14.TabIndex = 330
        '
        'T_Col13
        '
        Me.T_Col13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col13.ForeColor = System.Drawing.Color.Black
        Me.T_Col13.FormattingEnabled = true
        Me.T_Col13.Location = New System.Drawing.Point(16, 201)
        Me.T_Col13.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col13.Name = "T_Col13"
        Me.T_Col13.Size = New System.Drawing.Size(239, 27)
        Me.T_Col13.TabIndex = 329
        '
        'T_Col12
        '
        Me.T_Col12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col12.ForeColor = System.Drawing.Color.Black
        Me.T_Col12.FormattingEnabled = true
        Me.T_Col12.Location = New System.Drawing.Point(16, 113)
        Me.T_Col12.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col12.Name = "T_Col12"
        Me.T_Col12.Size = New System.Drawing.Size(239, 27)
        Me.T_Col12.TabIndex = 328
        '
        'T_Col11
        '
        Me.T_Col11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col11.ForeColor = System.Drawing.Color.Black
        Me.T_Col11.FormattingEnabled = true
        Me.T_Col11.Location = New System.Drawing.Point(16, 31)
        Me.T_Col11.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col11.Name = "T_Col11"
        Me.T_Col11.Size = New System.Drawing.Size(239, 27)
        Me.T_Col11.TabIndex = 327
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(12, 343)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 20)
        Me.Label12.TabIndex = 326
        Me.Label12.Text = "COLUMN 15"
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(12, 258)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 20)
        Me.Label13.TabIndex = 325
        Me.Label13.Text = "COLUMN 14"
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(12, 176)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(105, 20)
        Me.Label14.TabIndex = 324
        Me.Label14.Text = "COLUMN 13"
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(12, 89)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(105, 20)
        Me.Label15.TabIndex = 323
        Me.Label15.Text = "COLUMN 12"
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(12, 4)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(105, 20)
        Me.Label16.TabIndex = 322
        Me.Label16.Text = "COLUMN 11"
        '
        'T_Col20
        '
        Me.T_Col20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col20.ForeColor = System.Drawing.Color.Black
        Me.T_Col20.FormattingEnabled = true
        Me.T_Col20.Location = New System.Drawing.Point(8, 370)
        Me.T_Col20.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col20.Name = "T_Col20"
        Me.T_Col20.Size = New System.Drawing.Size(239, 27)
        Me.T_Col20.TabIndex = 341
        '
        'T_Col19
        '
        Me.T_Col19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col19.ForeColor = System.Drawing.Color.Black
        Me.T_Col19.FormattingEnabled = true
        Me.T_Col19.Location = New System.Drawing.Point(8, 286)
        Me.T_Col19.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col19.Name = "T_Col19"
        Me.T_Col19.Size = New System.Drawing.Size(239, 27)
        Me.T_Col19.TabIndex = 340
        '
        'T_Col18
        '
        Me.T_Col18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col18.ForeColor = System.Drawing.Color.Black
        Me.T_Col18.FormattingEnabled = true
        Me.T_Col18.Location = New System.Drawing.Point(8, 203)
        Me.T_Col18.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col18.Name = "T_Col18"
        Me.T_Col18.Size = New System.Drawing.Size(239, 27)
        Me.T_Col18.TabIndex = 339
        '
        'T_Col17
        '
        Me.T_Col17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col17.ForeColor = System.Drawing.Color.Black
        Me.T_Col17.FormattingEnabled = true
        Me.T_Col17.Location = New System.Drawing.Point(8, 116)
        Me.T_Col17.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col17.Name = "T_Col17"
        Me.T_Col17.Size = New System.Drawing.Size(239, 27)
        Me.T_Col17.TabIndex = 338
        '
        'T_Col16
        '
        Me.T_Col16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T_Col16.ForeColor = System.Drawing.Color.Black
        Me.T_Col16.FormattingEnabled = true
        Me.T_Col16.Location = New System.Drawing.Point(8, 33)
        Me.T_Col16.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Col16.Name = "T_Col16"
        Me.T_Col16.Size = New System.Drawing.Size(239, 27)
        Me.T_Col16.TabIndex = 337
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(4, 341)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(105, 20)
        Me.Label17.TabIndex = 336
        Me.Label17.Text = "COLUMN 20"
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(4, 261)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(105, 20)
        Me.Label18.TabIndex = 335
        Me.Label18.Text = "COLUMN 19"
        '
        'Label19
        '
        Me.Label19.AutoSize = true
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(4, 175)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(105, 20)
        Me.Label19.TabIndex = 334
        Me.Label19.Text = "COLUMN 18"
        '
        'Label20
        '
        Me.Label20.AutoSize = true
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(4, 89)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(105, 20)
        Me.Label20.TabIndex = 333
        Me.Label20.Text = "COLUMN 17"
        '
        'Label21
        '
        Me.Label21.AutoSize = true
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(4, 4)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(105, 20)
        Me.Label21.TabIndex = 332
        Me.Label21.Text = "COLUMN 16"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.T_Col5)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.T_Col1)
        Me.Panel1.Controls.Add(Me.T_Col2)
        Me.Panel1.Controls.Add(Me.T_Col3)
        Me.Panel1.Controls.Add(Me.T_Col4)
        Me.Panel1.Location = New System.Drawing.Point(1, 48)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(301, 395)
        Me.Panel1.TabIndex = 342
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.T_Col6)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.T_Col7)
        Me.Panel2.Controls.Add(Me.T_Col8)
        Me.Panel2.Controls.Add(Me.T_Col9)
        Me.Panel2.Controls.Add(Me.T_Col10)
        Me.Panel2.Location = New System.Drawing.Point(311, 46)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(268, 415)
        Me.Panel2.TabIndex = 343
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.T_Col15)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.T_Col11)
        Me.Panel3.Controls.Add(Me.T_Col12)
        Me.Panel3.Controls.Add(Me.T_Col13)
        Me.Panel3.Controls.Add(Me.T_Col14)
        Me.Panel3.Location = New System.Drawing.Point(587, 48)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(291, 412)
        Me.Panel3.TabIndex = 344
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.T_Col20)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.T_Col19)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.T_Col18)
        Me.Panel4.Controls.Add(Me.T_Col16)
        Me.Panel4.Controls.Add(Me.T_Col17)
        Me.Panel4.Location = New System.Drawing.Point(904, 46)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(273, 420)
        Me.Panel4.TabIndex = 345
        '
        'Frm_Setup_Appointment_Headers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8!, 16!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1360, 620)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.Button11)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Frm_Setup_Appointment_Headers"
        Me.ShowIcon = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Appointment Headers"
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DG,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        Me.Panel3.ResumeLayout(false)
        Me.Panel3.PerformLayout
        Me.Panel4.ResumeLayout(false)
        Me.Panel4.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DG_Temp As System.Windows.Forms.DataGridView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents T_Col1 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col2 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col4 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col3 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col5 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col10 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col9 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col8 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col7 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col6 As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents T_Col15 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col14 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col13 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col12 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents T_Col20 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col19 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col18 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col17 As System.Windows.Forms.ComboBox
    Friend WithEvents T_Col16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
