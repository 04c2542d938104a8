<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Operations_Move_PO_To_Stock_Item_Update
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Move_PO_To_Stock_Item_Update))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CB_UOM = New System.Windows.Forms.ComboBox()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_QTY = New System.Windows.Forms.TextBox()
        Me.CB_Category = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_Choice2 = New System.Windows.Forms.TextBox()
        Me.L_Choice2 = New System.Windows.Forms.Label()
        Me.P_Image = New System.Windows.Forms.Panel()
        Me.BP_Capture_Image = New System.Windows.Forms.Button()
        Me.BP_Upload_Image = New System.Windows.Forms.Button()
        Me.PB_Gallery1 = New System.Windows.Forms.PictureBox()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.T_Selling_Price_EUR = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.T_Selling_Price_LBP = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.T_Selling_Price_USD = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.T_Cost_Price_EUR = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Cost_Price_LBP = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_Cost_Price_Usd = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.L_General4 = New System.Windows.Forms.Label()
        Me.CB_General4 = New System.Windows.Forms.ComboBox()
        Me.L_General3 = New System.Windows.Forms.Label()
        Me.CB_General3 = New System.Windows.Forms.ComboBox()
        Me.L_Choice1 = New System.Windows.Forms.Label()
        Me.CB_Choice = New System.Windows.Forms.ComboBox()
        Me.CB_General2 = New System.Windows.Forms.ComboBox()
        Me.L_General1 = New System.Windows.Forms.Label()
        Me.CB_General1 = New System.Windows.Forms.ComboBox()
        Me.L_General2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CB_Brand = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.P_Image.SuspendLayout()
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(863, 16)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.TabIndex = 1987
        Me.Label3.Text = "UOM"
        '
        'CB_UOM
        '
        Me.CB_UOM.BackColor = System.Drawing.Color.White
        Me.CB_UOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_UOM.ForeColor = System.Drawing.Color.White
        Me.CB_UOM.FormattingEnabled = True
        Me.CB_UOM.Items.AddRange(New Object() {"pc", "kg", "g", "gm", "cm", "m", "lot", "pack", "roll"})
        Me.CB_UOM.Location = New System.Drawing.Point(860, 41)
        Me.CB_UOM.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_UOM.Name = "CB_UOM"
        Me.CB_UOM.Size = New System.Drawing.Size(60, 28)
        Me.CB_UOM.TabIndex = 1986
        '
        'T_Description
        '
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description.ForeColor = System.Drawing.Color.Black
        Me.T_Description.Location = New System.Drawing.Point(248, 41)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(344, 26)
        Me.T_Description.TabIndex = 1980
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(248, 17)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 20)
        Me.Label13.TabIndex = 1985
        Me.Label13.Text = "Description"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(643, 17)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 20)
        Me.Label2.TabIndex = 1984
        Me.Label2.Text = "Category"
        '
        'T_QTY
        '
        Me.T_QTY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_QTY.ForeColor = System.Drawing.Color.Black
        Me.T_QTY.Location = New System.Drawing.Point(955, 43)
        Me.T_QTY.Margin = New System.Windows.Forms.Padding(4)
        Me.T_QTY.Name = "T_QTY"
        Me.T_QTY.Size = New System.Drawing.Size(67, 26)
        Me.T_QTY.TabIndex = 1982
        '
        'CB_Category
        '
        Me.CB_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Category.ForeColor = System.Drawing.Color.Black
        Me.CB_Category.FormattingEnabled = True
        Me.CB_Category.Location = New System.Drawing.Point(615, 41)
        Me.CB_Category.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Category.Name = "CB_Category"
        Me.CB_Category.Size = New System.Drawing.Size(216, 28)
        Me.CB_Category.TabIndex = 1981
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(967, 20)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 20)
        Me.Label9.TabIndex = 1983
        Me.Label9.Text = "Qty"
        '
        'T_Choice2
        '
        Me.T_Choice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Choice2.ForeColor = System.Drawing.Color.Black
        Me.T_Choice2.Location = New System.Drawing.Point(225, 203)
        Me.T_Choice2.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Choice2.Multiline = True
        Me.T_Choice2.Name = "T_Choice2"
        Me.T_Choice2.Size = New System.Drawing.Size(252, 83)
        Me.T_Choice2.TabIndex = 1994
        '
        'L_Choice2
        '
        Me.L_Choice2.AutoSize = True
        Me.L_Choice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_Choice2.ForeColor = System.Drawing.Color.Black
        Me.L_Choice2.Location = New System.Drawing.Point(243, 180)
        Me.L_Choice2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Choice2.Name = "L_Choice2"
        Me.L_Choice2.Size = New System.Drawing.Size(70, 20)
        Me.L_Choice2.TabIndex = 2016
        Me.L_Choice2.Text = "Choice2"
        '
        'P_Image
        '
        Me.P_Image.Controls.Add(Me.BP_Capture_Image)
        Me.P_Image.Controls.Add(Me.BP_Upload_Image)
        Me.P_Image.Controls.Add(Me.PB_Gallery1)
        Me.P_Image.Location = New System.Drawing.Point(52, 342)
        Me.P_Image.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Image.Name = "P_Image"
        Me.P_Image.Size = New System.Drawing.Size(473, 160)
        Me.P_Image.TabIndex = 2015
        '
        'BP_Capture_Image
        '
        Me.BP_Capture_Image.BackgroundImage = CType(resources.GetObject("BP_Capture_Image.BackgroundImage"), System.Drawing.Image)
        Me.BP_Capture_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Capture_Image.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_Capture_Image.FlatAppearance.BorderSize = 0
        Me.BP_Capture_Image.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Capture_Image.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Capture_Image.ForeColor = System.Drawing.Color.Black
        Me.BP_Capture_Image.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BP_Capture_Image.Location = New System.Drawing.Point(373, 34)
        Me.BP_Capture_Image.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Capture_Image.Name = "BP_Capture_Image"
        Me.BP_Capture_Image.Size = New System.Drawing.Size(74, 71)
        Me.BP_Capture_Image.TabIndex = 18638
        Me.BP_Capture_Image.UseVisualStyleBackColor = True
        '
        'BP_Upload_Image
        '
        Me.BP_Upload_Image.BackgroundImage = CType(resources.GetObject("BP_Upload_Image.BackgroundImage"), System.Drawing.Image)
        Me.BP_Upload_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Upload_Image.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.BP_Upload_Image.FlatAppearance.BorderSize = 0
        Me.BP_Upload_Image.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Upload_Image.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Upload_Image.ForeColor = System.Drawing.Color.Black
        Me.BP_Upload_Image.Location = New System.Drawing.Point(261, 34)
        Me.BP_Upload_Image.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Upload_Image.Name = "BP_Upload_Image"
        Me.BP_Upload_Image.Size = New System.Drawing.Size(89, 72)
        Me.BP_Upload_Image.TabIndex = 18637
        Me.BP_Upload_Image.UseVisualStyleBackColor = True
        '
        'PB_Gallery1
        '
        Me.PB_Gallery1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_Gallery1.Location = New System.Drawing.Point(4, 4)
        Me.PB_Gallery1.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_Gallery1.Name = "PB_Gallery1"
        Me.PB_Gallery1.Size = New System.Drawing.Size(248, 153)
        Me.PB_Gallery1.TabIndex = 1873
        Me.PB_Gallery1.TabStop = False
        '
        'T_Barcode
        '
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(16, 41)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(203, 26)
        Me.T_Barcode.TabIndex = 2013
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(11, 17)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(127, 20)
        Me.Label11.TabIndex = 2014
        Me.Label11.Text = " Barcode / Ref#"
        '
        'T_Selling_Price_EUR
        '
        Me.T_Selling_Price_EUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Selling_Price_EUR.ForeColor = System.Drawing.Color.Black
        Me.T_Selling_Price_EUR.Location = New System.Drawing.Point(865, 277)
        Me.T_Selling_Price_EUR.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Selling_Price_EUR.Name = "T_Selling_Price_EUR"
        Me.T_Selling_Price_EUR.Size = New System.Drawing.Size(148, 26)
        Me.T_Selling_Price_EUR.TabIndex = 2000
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(861, 255)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(143, 20)
        Me.Label18.TabIndex = 2012
        Me.Label18.Text = "Selling Price EUR"
        '
        'T_Selling_Price_LBP
        '
        Me.T_Selling_Price_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Selling_Price_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_Selling_Price_LBP.Location = New System.Drawing.Point(689, 277)
        Me.T_Selling_Price_LBP.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Selling_Price_LBP.Name = "T_Selling_Price_LBP"
        Me.T_Selling_Price_LBP.Size = New System.Drawing.Size(151, 26)
        Me.T_Selling_Price_LBP.TabIndex = 1999
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(692, 255)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(141, 20)
        Me.Label19.TabIndex = 2011
        Me.Label19.Text = "Selling Price LBP"
        '
        'T_Selling_Price_USD
        '
        Me.T_Selling_Price_USD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Selling_Price_USD.ForeColor = System.Drawing.Color.Black
        Me.T_Selling_Price_USD.Location = New System.Drawing.Point(515, 277)
        Me.T_Selling_Price_USD.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Selling_Price_USD.Name = "T_Selling_Price_USD"
        Me.T_Selling_Price_USD.Size = New System.Drawing.Size(155, 26)
        Me.T_Selling_Price_USD.TabIndex = 1998
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(517, 255)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(144, 20)
        Me.Label20.TabIndex = 2010
        Me.Label20.Text = "Selling Price USD"
        '
        'T_Cost_Price_EUR
        '
        Me.T_Cost_Price_EUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_EUR.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_EUR.Location = New System.Drawing.Point(865, 203)
        Me.T_Cost_Price_EUR.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_EUR.Name = "T_Cost_Price_EUR"
        Me.T_Cost_Price_EUR.Size = New System.Drawing.Size(139, 26)
        Me.T_Cost_Price_EUR.TabIndex = 1997
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(861, 180)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 20)
        Me.Label4.TabIndex = 2009
        Me.Label4.Text = "Cost Price EUR"
        '
        'T_Cost_Price_LBP
        '
        Me.T_Cost_Price_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_LBP.Location = New System.Drawing.Point(689, 203)
        Me.T_Cost_Price_LBP.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_LBP.Name = "T_Cost_Price_LBP"
        Me.T_Cost_Price_LBP.Size = New System.Drawing.Size(149, 26)
        Me.T_Cost_Price_LBP.TabIndex = 1996
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(685, 180)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(126, 20)
        Me.Label7.TabIndex = 2008
        Me.Label7.Text = "Cost Price LBP"
        '
        'T_Cost_Price_Usd
        '
        Me.T_Cost_Price_Usd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_Usd.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_Usd.Location = New System.Drawing.Point(509, 203)
        Me.T_Cost_Price_Usd.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_Usd.Name = "T_Cost_Price_Usd"
        Me.T_Cost_Price_Usd.Size = New System.Drawing.Size(152, 26)
        Me.T_Cost_Price_Usd.TabIndex = 1995
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(505, 180)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(134, 20)
        Me.Label17.TabIndex = 2007
        Me.Label17.Text = "Cost Price USD "
        '
        'L_General4
        '
        Me.L_General4.AutoSize = True
        Me.L_General4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_General4.ForeColor = System.Drawing.Color.Black
        Me.L_General4.Location = New System.Drawing.Point(897, 90)
        Me.L_General4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General4.Name = "L_General4"
        Me.L_General4.Size = New System.Drawing.Size(65, 20)
        Me.L_General4.TabIndex = 2006
        Me.L_General4.Text = "Season"
        '
        'CB_General4
        '
        Me.CB_General4.BackColor = System.Drawing.Color.White
        Me.CB_General4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General4.ForeColor = System.Drawing.Color.Black
        Me.CB_General4.FormattingEnabled = True
        Me.CB_General4.Location = New System.Drawing.Point(900, 113)
        Me.CB_General4.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General4.Name = "CB_General4"
        Me.CB_General4.Size = New System.Drawing.Size(195, 28)
        Me.CB_General4.TabIndex = 1992
        '
        'L_General3
        '
        Me.L_General3.AutoSize = True
        Me.L_General3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_General3.ForeColor = System.Drawing.Color.Black
        Me.L_General3.Location = New System.Drawing.Point(692, 90)
        Me.L_General3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General3.Name = "L_General3"
        Me.L_General3.Size = New System.Drawing.Size(64, 20)
        Me.L_General3.TabIndex = 2005
        Me.L_General3.Text = "Gender"
        '
        'CB_General3
        '
        Me.CB_General3.BackColor = System.Drawing.Color.White
        Me.CB_General3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General3.ForeColor = System.Drawing.Color.Black
        Me.CB_General3.FormattingEnabled = True
        Me.CB_General3.Location = New System.Drawing.Point(689, 113)
        Me.CB_General3.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General3.Name = "CB_General3"
        Me.CB_General3.Size = New System.Drawing.Size(195, 28)
        Me.CB_General3.TabIndex = 1991
        '
        'L_Choice1
        '
        Me.L_Choice1.AutoSize = True
        Me.L_Choice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_Choice1.ForeColor = System.Drawing.Color.Black
        Me.L_Choice1.Location = New System.Drawing.Point(13, 180)
        Me.L_Choice1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Choice1.Name = "L_Choice1"
        Me.L_Choice1.Size = New System.Drawing.Size(70, 20)
        Me.L_Choice1.TabIndex = 2004
        Me.L_Choice1.Text = "Choice1"
        '
        'CB_Choice
        '
        Me.CB_Choice.BackColor = System.Drawing.Color.White
        Me.CB_Choice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Choice.ForeColor = System.Drawing.Color.Black
        Me.CB_Choice.FormattingEnabled = True
        Me.CB_Choice.Location = New System.Drawing.Point(17, 203)
        Me.CB_Choice.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Choice.Name = "CB_Choice"
        Me.CB_Choice.Size = New System.Drawing.Size(195, 28)
        Me.CB_Choice.TabIndex = 1993
        '
        'CB_General2
        '
        Me.CB_General2.BackColor = System.Drawing.Color.White
        Me.CB_General2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General2.ForeColor = System.Drawing.Color.Black
        Me.CB_General2.FormattingEnabled = True
        Me.CB_General2.Location = New System.Drawing.Point(475, 113)
        Me.CB_General2.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General2.Name = "CB_General2"
        Me.CB_General2.Size = New System.Drawing.Size(195, 28)
        Me.CB_General2.TabIndex = 1990
        '
        'L_General1
        '
        Me.L_General1.AutoSize = True
        Me.L_General1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_General1.ForeColor = System.Drawing.Color.Black
        Me.L_General1.Location = New System.Drawing.Point(261, 89)
        Me.L_General1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General1.Name = "L_General1"
        Me.L_General1.Size = New System.Drawing.Size(49, 20)
        Me.L_General1.TabIndex = 2002
        Me.L_General1.Text = "Color"
        '
        'CB_General1
        '
        Me.CB_General1.BackColor = System.Drawing.Color.White
        Me.CB_General1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General1.ForeColor = System.Drawing.Color.Black
        Me.CB_General1.FormattingEnabled = True
        Me.CB_General1.Location = New System.Drawing.Point(263, 113)
        Me.CB_General1.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General1.Name = "CB_General1"
        Me.CB_General1.Size = New System.Drawing.Size(195, 28)
        Me.CB_General1.TabIndex = 1989
        '
        'L_General2
        '
        Me.L_General2.AutoSize = True
        Me.L_General2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_General2.ForeColor = System.Drawing.Color.Black
        Me.L_General2.Location = New System.Drawing.Point(480, 90)
        Me.L_General2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General2.Name = "L_General2"
        Me.L_General2.Size = New System.Drawing.Size(42, 20)
        Me.L_General2.TabIndex = 2003
        Me.L_General2.Text = "Size"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(13, 89)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 20)
        Me.Label1.TabIndex = 2001
        Me.Label1.Text = "Brand"
        '
        'CB_Brand
        '
        Me.CB_Brand.BackColor = System.Drawing.Color.White
        Me.CB_Brand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Brand.ForeColor = System.Drawing.Color.Black
        Me.CB_Brand.FormattingEnabled = True
        Me.CB_Brand.Location = New System.Drawing.Point(19, 113)
        Me.CB_Brand.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Brand.Name = "CB_Brand"
        Me.CB_Brand.Size = New System.Drawing.Size(225, 28)
        Me.CB_Brand.TabIndex = 1988
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1040, 388)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(173, 60)
        Me.Button2.TabIndex = 18648
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(636, 388)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(173, 60)
        Me.Button1.TabIndex = 18649
        Me.Button1.Text = "Update Details"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(839, 388)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(173, 60)
        Me.Button3.TabIndex = 18650
        Me.Button3.Text = "Delete Item"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(1085, 27)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(108, 43)
        Me.DG_Temp.TabIndex = 18651
        Me.DG_Temp.Visible = False
        '
        'Frm_Operations_Move_PO_To_Stock_Item_Update
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1275, 549)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.T_Choice2)
        Me.Controls.Add(Me.L_Choice2)
        Me.Controls.Add(Me.P_Image)
        Me.Controls.Add(Me.T_Barcode)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.T_Selling_Price_EUR)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.T_Selling_Price_LBP)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.T_Selling_Price_USD)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.T_Cost_Price_EUR)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Cost_Price_LBP)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Cost_Price_Usd)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.L_General4)
        Me.Controls.Add(Me.CB_General4)
        Me.Controls.Add(Me.L_General3)
        Me.Controls.Add(Me.CB_General3)
        Me.Controls.Add(Me.L_Choice1)
        Me.Controls.Add(Me.CB_Choice)
        Me.Controls.Add(Me.CB_General2)
        Me.Controls.Add(Me.L_General1)
        Me.Controls.Add(Me.CB_General1)
        Me.Controls.Add(Me.L_General2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CB_Brand)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CB_UOM)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_QTY)
        Me.Controls.Add(Me.CB_Category)
        Me.Controls.Add(Me.Label9)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Operations_Move_PO_To_Stock_Item_Update"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Details"
        Me.P_Image.ResumeLayout(False)
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label3 As Label
    Friend WithEvents CB_UOM As ComboBox
    Friend WithEvents T_Description As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents T_QTY As TextBox
    Friend WithEvents CB_Category As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents T_Choice2 As TextBox
    Friend WithEvents L_Choice2 As Label
    Friend WithEvents P_Image As Panel
    Friend WithEvents BP_Capture_Image As Button
    Friend WithEvents BP_Upload_Image As Button
    Friend WithEvents PB_Gallery1 As PictureBox
    Friend WithEvents T_Barcode As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents T_Selling_Price_EUR As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents T_Selling_Price_LBP As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents T_Selling_Price_USD As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents T_Cost_Price_EUR As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Cost_Price_LBP As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents T_Cost_Price_Usd As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents L_General4 As Label
    Friend WithEvents CB_General4 As ComboBox
    Friend WithEvents L_General3 As Label
    Friend WithEvents CB_General3 As ComboBox
    Friend WithEvents L_Choice1 As Label
    Friend WithEvents CB_Choice As ComboBox
    Friend WithEvents CB_General2 As ComboBox
    Friend WithEvents L_General1 As Label
    Friend WithEvents CB_General1 As ComboBox
    Friend WithEvents L_General2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents CB_Brand As ComboBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents DG_Temp As DataGridView
End Class
