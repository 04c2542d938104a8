Partial Class Frm_Dashboard
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.B4 = New System.Windows.Forms.Button()
        Me.B3 = New System.Windows.Forms.Button()
        Me.B2 = New System.Windows.Forms.Button()
        Me.B5 = New System.Windows.Forms.Button()
        Me.TC_Main = New System.Windows.Forms.TabControl()
        Me.TD1 = New System.Windows.Forms.TabPage()
        Me.TD2 = New System.Windows.Forms.TabPage()
        Me.TD3 = New System.Windows.Forms.TabPage()
        Me.TD4 = New System.Windows.Forms.TabPage()
        Me.TD5 = New System.Windows.Forms.TabPage()
        Me.T_Revenue_Percentage = New System.Windows.Forms.TextBox()
        Me.T_Revenues = New System.Windows.Forms.TextBox()
        Me.T_Total_Cost = New System.Windows.Forms.TextBox()
        Me.T_Sales_After_Returns = New System.Windows.Forms.TextBox()
        Me.T_Total_Returns = New System.Windows.Forms.TextBox()
        Me.T_Sales_Discounts = New System.Windows.Forms.TextBox()
        Me.T_Sales_Gross_Sales = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.z = New POS.DataSet1TableAdapters.Z_ImagesTableAdapter()
        Me.B_Sales = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.CR_Stats_Sales1 = New POS.CR_Stats_Sales()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RB3 = New System.Windows.Forms.RadioButton()
        Me.RB2 = New System.Windows.Forms.RadioButton()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.B6 = New System.Windows.Forms.Button()
        Me.B1 = New System.Windows.Forms.Button()
        Me.Chart_Sales = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.T_Total_LBP_Cheques = New System.Windows.Forms.TextBox()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.L_Secondary_B = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.L_Secondary_A = New System.Windows.Forms.Label()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.T_C_CR = New System.Windows.Forms.TextBox()
        Me.Panel74 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.L_Net_Revenue = New System.Windows.Forms.Label()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.T_Net_Revenue = New System.Windows.Forms.TextBox()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.L_Net_Cash = New System.Windows.Forms.Label()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.T_Net_Cash = New System.Windows.Forms.TextBox()
        Me.P2_Money_Transfers = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.P1_Money_Transfers = New System.Windows.Forms.Panel()
        Me.T_Money_Transfers = New System.Windows.Forms.TextBox()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel66 = New System.Windows.Forms.Panel()
        Me.L_Secondary_C = New System.Windows.Forms.Label()
        Me.Panel67 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel68 = New System.Windows.Forms.Panel()
        Me.T_C_PMT_LBP_Cheques = New System.Windows.Forms.TextBox()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.T_C_PMT_LBP_Cash = New System.Windows.Forms.TextBox()
        Me.Panel70 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Panel71 = New System.Windows.Forms.Panel()
        Me.L_Main_C = New System.Windows.Forms.Label()
        Me.Panel72 = New System.Windows.Forms.Panel()
        Me.T_C_PMT_USD_Cheques = New System.Windows.Forms.TextBox()
        Me.Panel73 = New System.Windows.Forms.Panel()
        Me.T_C_PMT_USD_Cash = New System.Windows.Forms.TextBox()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.Panel87 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel88 = New System.Windows.Forms.Panel()
        Me.T_Total_Tax = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.B_More_Details = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.T_PMT_LBP_Cheques = New System.Windows.Forms.TextBox()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.T_Total_LBP_Visa = New System.Windows.Forms.TextBox()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.T_PMT_LBP_Cash = New System.Windows.Forms.TextBox()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.T_Total_USD_Cheques = New System.Windows.Forms.TextBox()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.T_Total_LBP_Cash = New System.Windows.Forms.TextBox()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.L_Main_B = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.T_PMT_USD_Cheques = New System.Windows.Forms.TextBox()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.L_Main_A = New System.Windows.Forms.Label()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.T_PMT_USD_Cash = New System.Windows.Forms.TextBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.T_Total_USD_Visa = New System.Windows.Forms.TextBox()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.T_Total_MAIN_Cash = New System.Windows.Forms.TextBox()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.L_Main_E = New System.Windows.Forms.Label()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.T_Total_Expesnes_LBP_PP = New System.Windows.Forms.TextBox()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.T_Total_Expesnes_USD_PP = New System.Windows.Forms.TextBox()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.L_Main_D = New System.Windows.Forms.Label()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.L_Secondary_E = New System.Windows.Forms.Label()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.L_Secondary_D = New System.Windows.Forms.Label()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.T_Expense_USD = New System.Windows.Forms.TextBox()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.T_Expense_LBP = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.T_Repairs_Total_Revenue = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.T_Repairs_Total_Cost = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.T_Repairs_Total_Selling_Price = New System.Windows.Forms.TextBox()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel77 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Panel83 = New System.Windows.Forms.Panel()
        Me.L_ADJ_SUPPLIERS = New System.Windows.Forms.Label()
        Me.Panel78 = New System.Windows.Forms.Panel()
        Me.L_ADJ_CLIENTS = New System.Windows.Forms.Label()
        Me.Panel84 = New System.Windows.Forms.Panel()
        Me.T_S_DR = New System.Windows.Forms.TextBox()
        Me.Panel85 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Panel81 = New System.Windows.Forms.Panel()
        Me.T_C_DR = New System.Windows.Forms.TextBox()
        Me.Panel86 = New System.Windows.Forms.Panel()
        Me.T_S_CR = New System.Windows.Forms.TextBox()
        Me.Panel80 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel82 = New System.Windows.Forms.Panel()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TC_Main.SuspendLayout()
        Me.TD1.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel87.SuspendLayout()
        Me.Panel88.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.P2_Money_Transfers.SuspendLayout()
        Me.P1_Money_Transfers.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.TD2.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.TD3.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel71.SuspendLayout()
        Me.Panel66.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.Panel73.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel70.SuspendLayout()
        Me.Panel72.SuspendLayout()
        Me.Panel68.SuspendLayout()
        Me.TD4.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel63.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.TD5.SuspendLayout()
        Me.Panel74.SuspendLayout()
        Me.Panel83.SuspendLayout()
        Me.Panel77.SuspendLayout()
        Me.Panel84.SuspendLayout()
        Me.Panel79.SuspendLayout()
        Me.Panel86.SuspendLayout()
        Me.Panel78.SuspendLayout()
        Me.Panel85.SuspendLayout()
        Me.Panel81.SuspendLayout()
        Me.Panel80.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Location = New System.Drawing.Point(0, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1264, 56)
        Me.Panel1.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 18)
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTP_From
        '
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(65, 14)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(140, 23)
        Me.DTP_From.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(220, 18)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "TO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTP_TO
        '
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(255, 14)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(140, 23)
        Me.DTP_TO.TabIndex = 5
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Location = New System.Drawing.Point(415, 18)
        Me.L_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.TabIndex = 6
        Me.L_Warehouse.Text = "WAREHOUSE"
        Me.L_Warehouse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(515, 14)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(180, 24)
        Me.CB_Warehouse.TabIndex = 7
        '
        'B_Sales
        '
        Me.B_Sales.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Sales.FlatAppearance.BorderSize = 0
        Me.B_Sales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Sales.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.B_Sales.ForeColor = System.Drawing.Color.White
        Me.B_Sales.Location = New System.Drawing.Point(715, 8)
        Me.B_Sales.Name = "B_Sales"
        Me.B_Sales.Size = New System.Drawing.Size(130, 36)
        Me.B_Sales.TabIndex = 8
        Me.B_Sales.Text = "LOAD"
        Me.B_Sales.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(855, 8)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(130, 36)
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "PRINT"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(995, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 36)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "CLOSE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'B1
        '
        Me.B1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B1.FlatAppearance.BorderSize = 0
        Me.B1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.B1.ForeColor = System.Drawing.Color.White
        Me.B1.Location = New System.Drawing.Point(10, 5)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(155, 46)
        Me.B1.TabIndex = 11
        Me.B1.Text = "SALES"
        Me.B1.UseVisualStyleBackColor = False
        '
        'B2
        '
        Me.B2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B2.FlatAppearance.BorderSize = 0
        Me.B2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.B2.ForeColor = System.Drawing.Color.White
        Me.B2.Location = New System.Drawing.Point(170, 5)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(155, 46)
        Me.B2.TabIndex = 12
        Me.B2.Text = "RECEIPTS"
        Me.B2.UseVisualStyleBackColor = False
        '
        'B3
        '
        Me.B3.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B3.FlatAppearance.BorderSize = 0
        Me.B3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.B3.ForeColor = System.Drawing.Color.White
        Me.B3.Location = New System.Drawing.Point(330, 5)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(155, 46)
        Me.B3.TabIndex = 13
        Me.B3.Text = "PAYMENTS"
        Me.B3.UseVisualStyleBackColor = False
        '
        'B4
        '
        Me.B4.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B4.FlatAppearance.BorderSize = 0
        Me.B4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.B4.ForeColor = System.Drawing.Color.White
        Me.B4.Location = New System.Drawing.Point(490, 5)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(155, 46)
        Me.B4.TabIndex = 14
        Me.B4.Text = "EXPENSES"
        Me.B4.UseVisualStyleBackColor = False
        '
        'B5
        '
        Me.B5.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B5.FlatAppearance.BorderSize = 0
        Me.B5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.B5.ForeColor = System.Drawing.Color.White
        Me.B5.Location = New System.Drawing.Point(650, 5)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(155, 46)
        Me.B5.TabIndex = 15
        Me.B5.Text = "ADJUSTMENTS"
        Me.B5.UseVisualStyleBackColor = False
        '
        'B6
        '
        Me.B6.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B6.FlatAppearance.BorderSize = 0
        Me.B6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.B6.ForeColor = System.Drawing.Color.White
        Me.B6.Location = New System.Drawing.Point(810, 5)
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(155, 46)
        Me.B6.TabIndex = 16
        Me.B6.Text = "STATISTICS"
        Me.B6.UseVisualStyleBackColor = False
        Me.B6.Visible = False
        '
        'TC_Main
        '
        Me.TC_Main.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TC_Main.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.TC_Main.Location = New System.Drawing.Point(0, 116)
        Me.TC_Main.Name = "TC_Main"
        Me.TC_Main.SelectedIndex = 0
        Me.TC_Main.Size = New System.Drawing.Size(1264, 645)
        Me.TC_Main.TabIndex = 17
        '
        'TD1
        '
        Me.TD1.BackColor = System.Drawing.Color.White
        Me.TD1.Location = New System.Drawing.Point(4, 25)
        Me.TD1.Name = "TD1"
        Me.TD1.Padding = New System.Windows.Forms.Padding(3)
        Me.TD1.Size = New System.Drawing.Size(1256, 614)
        Me.TD1.TabIndex = 0
        Me.TD1.Text = "Sales"
        '
        'TD2
        '
        Me.TD2.BackColor = System.Drawing.Color.White
        Me.TD2.Location = New System.Drawing.Point(4, 25)
        Me.TD2.Name = "TD2"
        Me.TD2.Padding = New System.Windows.Forms.Padding(3)
        Me.TD2.Size = New System.Drawing.Size(1256, 614)
        Me.TD2.TabIndex = 1
        Me.TD2.Text = "Receipts"
        '
        'TD3
        '
        Me.TD3.BackColor = System.Drawing.Color.White
        Me.TD3.Location = New System.Drawing.Point(4, 25)
        Me.TD3.Name = "TD3"
        Me.TD3.Padding = New System.Windows.Forms.Padding(3)
        Me.TD3.Size = New System.Drawing.Size(1256, 614)
        Me.TD3.TabIndex = 2
        Me.TD3.Text = "Payments"
        '
        'TD4
        '
        Me.TD4.BackColor = System.Drawing.Color.White
        Me.TD4.Location = New System.Drawing.Point(4, 25)
        Me.TD4.Name = "TD4"
        Me.TD4.Padding = New System.Windows.Forms.Padding(3)
        Me.TD4.Size = New System.Drawing.Size(1256, 614)
        Me.TD4.TabIndex = 3
        Me.TD4.Text = "Expenses"
        '
        'TD5
        '
        Me.TD5.BackColor = System.Drawing.Color.White
        Me.TD5.Location = New System.Drawing.Point(4, 25)
        Me.TD5.Name = "TD5"
        Me.TD5.Padding = New System.Windows.Forms.Padding(3)
        Me.TD5.Size = New System.Drawing.Size(1256, 614)
        Me.TD5.TabIndex = 4
        Me.TD5.Text = "Adjustments"
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel41.Location = New System.Drawing.Point(10, 8)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel41.Size = New System.Drawing.Size(1000, 42)
        Me.Panel41.TabIndex = 18
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 10)
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "SALES"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Panel82.Location = New System.Drawing.Point(10, 50)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel82.Size = New System.Drawing.Size(1000, 4)
        Me.Panel82.TabIndex = 20
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Location = New System.Drawing.Point(10, 64)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel14.Size = New System.Drawing.Size(230, 38)
        Me.Panel14.TabIndex = 21
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(222, 30)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "GROSS SALES"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Location = New System.Drawing.Point(250, 64)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel16.Size = New System.Drawing.Size(230, 38)
        Me.Panel16.TabIndex = 23
        '
        'T_Sales_Gross_Sales
        '
        Me.T_Sales_Gross_Sales.BackColor = System.Drawing.Color.White
        Me.T_Sales_Gross_Sales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Sales_Gross_Sales.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Sales_Gross_Sales.Name = "T_Sales_Gross_Sales"
        Me.T_Sales_Gross_Sales.ReadOnly = True
        Me.T_Sales_Gross_Sales.Size = New System.Drawing.Size(222, 30)
        Me.T_Sales_Gross_Sales.TabIndex = 24
        Me.T_Sales_Gross_Sales.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(10, 108)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel12.Size = New System.Drawing.Size(230, 38)
        Me.Panel12.TabIndex = 25
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(222, 30)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "DISCOUNTS"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(250, 108)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel13.Size = New System.Drawing.Size(230, 38)
        Me.Panel13.TabIndex = 27
        '
        'T_Sales_Discounts
        '
        Me.T_Sales_Discounts.BackColor = System.Drawing.Color.White
        Me.T_Sales_Discounts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Sales_Discounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Sales_Discounts.Name = "T_Sales_Discounts"
        Me.T_Sales_Discounts.ReadOnly = True
        Me.T_Sales_Discounts.Size = New System.Drawing.Size(222, 30)
        Me.T_Sales_Discounts.TabIndex = 28
        Me.T_Sales_Discounts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(10, 152)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel15.Size = New System.Drawing.Size(230, 38)
        Me.Panel15.TabIndex = 29
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(222, 30)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "RETURNS"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(250, 152)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel18.Size = New System.Drawing.Size(230, 38)
        Me.Panel18.TabIndex = 31
        '
        'T_Total_Returns
        '
        Me.T_Total_Returns.BackColor = System.Drawing.Color.White
        Me.T_Total_Returns.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Total_Returns.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Total_Returns.Name = "T_Total_Returns"
        Me.T_Total_Returns.ReadOnly = True
        Me.T_Total_Returns.Size = New System.Drawing.Size(222, 30)
        Me.T_Total_Returns.TabIndex = 32
        Me.T_Total_Returns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(10, 196)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel10.Size = New System.Drawing.Size(230, 38)
        Me.Panel10.TabIndex = 33
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(222, 30)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "SALES AFTER RETURNS"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(250, 196)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel11.Size = New System.Drawing.Size(230, 38)
        Me.Panel11.TabIndex = 35
        '
        'T_Sales_After_Returns
        '
        Me.T_Sales_After_Returns.BackColor = System.Drawing.Color.White
        Me.T_Sales_After_Returns.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Sales_After_Returns.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Sales_After_Returns.Name = "T_Sales_After_Returns"
        Me.T_Sales_After_Returns.ReadOnly = True
        Me.T_Sales_After_Returns.Size = New System.Drawing.Size(222, 30)
        Me.T_Sales_After_Returns.TabIndex = 36
        Me.T_Sales_After_Returns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(10, 240)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel17.Size = New System.Drawing.Size(230, 38)
        Me.Panel17.TabIndex = 37
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(222, 30)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "TOTAL COST"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Location = New System.Drawing.Point(250, 240)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel19.Size = New System.Drawing.Size(230, 38)
        Me.Panel19.TabIndex = 39
        '
        'T_Total_Cost
        '
        Me.T_Total_Cost.BackColor = System.Drawing.Color.White
        Me.T_Total_Cost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Total_Cost.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Total_Cost.Name = "T_Total_Cost"
        Me.T_Total_Cost.ReadOnly = True
        Me.T_Total_Cost.Size = New System.Drawing.Size(222, 30)
        Me.T_Total_Cost.TabIndex = 40
        Me.T_Total_Cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(10, 284)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel8.Size = New System.Drawing.Size(230, 38)
        Me.Panel8.TabIndex = 41
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(222, 30)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "REVENUES"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(250, 284)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel7.Size = New System.Drawing.Size(230, 38)
        Me.Panel7.TabIndex = 43
        '
        'T_Revenues
        '
        Me.T_Revenues.BackColor = System.Drawing.Color.White
        Me.T_Revenues.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Revenues.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Revenues.Name = "T_Revenues"
        Me.T_Revenues.ReadOnly = True
        Me.T_Revenues.Size = New System.Drawing.Size(222, 30)
        Me.T_Revenues.TabIndex = 44
        Me.T_Revenues.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(10, 328)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel6.Size = New System.Drawing.Size(230, 38)
        Me.Panel6.TabIndex = 45
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(222, 30)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "REVENUE %"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(250, 328)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel9.Size = New System.Drawing.Size(230, 38)
        Me.Panel9.TabIndex = 47
        '
        'T_Revenue_Percentage
        '
        Me.T_Revenue_Percentage.BackColor = System.Drawing.Color.White
        Me.T_Revenue_Percentage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Revenue_Percentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Revenue_Percentage.Name = "T_Revenue_Percentage"
        Me.T_Revenue_Percentage.ReadOnly = True
        Me.T_Revenue_Percentage.Size = New System.Drawing.Size(222, 30)
        Me.T_Revenue_Percentage.TabIndex = 48
        Me.T_Revenue_Percentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel87.Location = New System.Drawing.Point(10, 372)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel87.Size = New System.Drawing.Size(230, 38)
        Me.Panel87.TabIndex = 49
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(222, 30)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "TOTAL TAX"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.White
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel88.Location = New System.Drawing.Point(250, 372)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel88.Size = New System.Drawing.Size(230, 38)
        Me.Panel88.TabIndex = 51
        '
        'T_Total_Tax
        '
        Me.T_Total_Tax.BackColor = System.Drawing.Color.White
        Me.T_Total_Tax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Total_Tax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Total_Tax.Name = "T_Total_Tax"
        Me.T_Total_Tax.ReadOnly = True
        Me.T_Total_Tax.Size = New System.Drawing.Size(222, 30)
        Me.T_Total_Tax.TabIndex = 52
        Me.T_Total_Tax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'B_More_Details
        '
        Me.B_More_Details.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_More_Details.FlatAppearance.BorderSize = 0
        Me.B_More_Details.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_More_Details.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.B_More_Details.ForeColor = System.Drawing.Color.White
        Me.B_More_Details.Location = New System.Drawing.Point(10, 422)
        Me.B_More_Details.Name = "B_More_Details"
        Me.B_More_Details.Size = New System.Drawing.Size(230, 40)
        Me.B_More_Details.TabIndex = 53
        Me.B_More_Details.Text = "MORE DETAILS"
        Me.B_More_Details.UseVisualStyleBackColor = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Location = New System.Drawing.Point(540, 64)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel20.Size = New System.Drawing.Size(230, 38)
        Me.Panel20.TabIndex = 54
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(222, 30)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "REPAIRS SELLING PRICE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.White
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Location = New System.Drawing.Point(780, 64)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel25.Size = New System.Drawing.Size(230, 38)
        Me.Panel25.TabIndex = 56
        '
        'T_Repairs_Total_Selling_Price
        '
        Me.T_Repairs_Total_Selling_Price.BackColor = System.Drawing.Color.White
        Me.T_Repairs_Total_Selling_Price.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Repairs_Total_Selling_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Repairs_Total_Selling_Price.Name = "T_Repairs_Total_Selling_Price"
        Me.T_Repairs_Total_Selling_Price.ReadOnly = True
        Me.T_Repairs_Total_Selling_Price.Size = New System.Drawing.Size(222, 30)
        Me.T_Repairs_Total_Selling_Price.TabIndex = 57
        Me.T_Repairs_Total_Selling_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Location = New System.Drawing.Point(540, 108)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel21.Size = New System.Drawing.Size(230, 38)
        Me.Panel21.TabIndex = 58
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(222, 30)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "REPAIRS COST"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.White
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(780, 108)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel24.Size = New System.Drawing.Size(230, 38)
        Me.Panel24.TabIndex = 60
        '
        'T_Repairs_Total_Cost
        '
        Me.T_Repairs_Total_Cost.BackColor = System.Drawing.Color.White
        Me.T_Repairs_Total_Cost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Repairs_Total_Cost.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Repairs_Total_Cost.Name = "T_Repairs_Total_Cost"
        Me.T_Repairs_Total_Cost.ReadOnly = True
        Me.T_Repairs_Total_Cost.Size = New System.Drawing.Size(222, 30)
        Me.T_Repairs_Total_Cost.TabIndex = 61
        Me.T_Repairs_Total_Cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Location = New System.Drawing.Point(540, 152)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel23.Size = New System.Drawing.Size(230, 38)
        Me.Panel23.TabIndex = 62
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(222, 30)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "REPAIRS REVENUE"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.White
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Location = New System.Drawing.Point(780, 152)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel22.Size = New System.Drawing.Size(230, 38)
        Me.Panel22.TabIndex = 64
        '
        'T_Repairs_Total_Revenue
        '
        Me.T_Repairs_Total_Revenue.BackColor = System.Drawing.Color.White
        Me.T_Repairs_Total_Revenue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Repairs_Total_Revenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Repairs_Total_Revenue.Name = "T_Repairs_Total_Revenue"
        Me.T_Repairs_Total_Revenue.ReadOnly = True
        Me.T_Repairs_Total_Revenue.Size = New System.Drawing.Size(222, 30)
        Me.T_Repairs_Total_Revenue.TabIndex = 65
        Me.T_Repairs_Total_Revenue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'P2_Money_Transfers
        '
        Me.P2_Money_Transfers.BackColor = System.Drawing.Color.Gainsboro
        Me.P2_Money_Transfers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P2_Money_Transfers.Location = New System.Drawing.Point(540, 196)
        Me.P2_Money_Transfers.Name = "P2_Money_Transfers"
        Me.P2_Money_Transfers.Padding = New System.Windows.Forms.Padding(3)
        Me.P2_Money_Transfers.Size = New System.Drawing.Size(230, 38)
        Me.P2_Money_Transfers.TabIndex = 66
        '
        'Label30
        '
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(222, 30)
        Me.Label30.TabIndex = 67
        Me.Label30.Text = "MONEY TRANSFERS"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'P1_Money_Transfers
        '
        Me.P1_Money_Transfers.BackColor = System.Drawing.Color.White
        Me.P1_Money_Transfers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_Money_Transfers.Location = New System.Drawing.Point(780, 196)
        Me.P1_Money_Transfers.Name = "P1_Money_Transfers"
        Me.P1_Money_Transfers.Padding = New System.Windows.Forms.Padding(3)
        Me.P1_Money_Transfers.Size = New System.Drawing.Size(230, 38)
        Me.P1_Money_Transfers.TabIndex = 68
        '
        'T_Money_Transfers
        '
        Me.T_Money_Transfers.BackColor = System.Drawing.Color.White
        Me.T_Money_Transfers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Money_Transfers.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Money_Transfers.Name = "T_Money_Transfers"
        Me.T_Money_Transfers.ReadOnly = True
        Me.T_Money_Transfers.Size = New System.Drawing.Size(222, 30)
        Me.T_Money_Transfers.TabIndex = 69
        Me.T_Money_Transfers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Location = New System.Drawing.Point(540, 240)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel42.Size = New System.Drawing.Size(230, 38)
        Me.Panel42.TabIndex = 70
        '
        'L_Net_Revenue
        '
        Me.L_Net_Revenue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_Net_Revenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Net_Revenue.ForeColor = System.Drawing.Color.Black
        Me.L_Net_Revenue.Name = "L_Net_Revenue"
        Me.L_Net_Revenue.Size = New System.Drawing.Size(222, 30)
        Me.L_Net_Revenue.TabIndex = 71
        Me.L_Net_Revenue.Text = "NET REVENUE"
        Me.L_Net_Revenue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.White
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Location = New System.Drawing.Point(780, 240)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel46.Size = New System.Drawing.Size(230, 38)
        Me.Panel46.TabIndex = 72
        '
        'T_Net_Revenue
        '
        Me.T_Net_Revenue.BackColor = System.Drawing.Color.White
        Me.T_Net_Revenue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Net_Revenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Net_Revenue.Name = "T_Net_Revenue"
        Me.T_Net_Revenue.ReadOnly = True
        Me.T_Net_Revenue.Size = New System.Drawing.Size(222, 30)
        Me.T_Net_Revenue.TabIndex = 73
        Me.T_Net_Revenue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Location = New System.Drawing.Point(540, 284)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel52.Size = New System.Drawing.Size(230, 38)
        Me.Panel52.TabIndex = 74
        '
        'L_Net_Cash
        '
        Me.L_Net_Cash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_Net_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Net_Cash.ForeColor = System.Drawing.Color.Black
        Me.L_Net_Cash.Name = "L_Net_Cash"
        Me.L_Net_Cash.Size = New System.Drawing.Size(222, 30)
        Me.L_Net_Cash.TabIndex = 75
        Me.L_Net_Cash.Text = "NET CASH"
        Me.L_Net_Cash.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.White
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Location = New System.Drawing.Point(780, 284)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel54.Size = New System.Drawing.Size(230, 38)
        Me.Panel54.TabIndex = 76
        '
        'T_Net_Cash
        '
        Me.T_Net_Cash.BackColor = System.Drawing.Color.White
        Me.T_Net_Cash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Net_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Net_Cash.Name = "T_Net_Cash"
        Me.T_Net_Cash.ReadOnly = True
        Me.T_Net_Cash.Size = New System.Drawing.Size(222, 30)
        Me.T_Net_Cash.TabIndex = 77
        Me.T_Net_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(540, 334)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(230, 40)
        Me.Button9.TabIndex = 78
        Me.Button9.Text = "REPAIRS REPORT"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Location = New System.Drawing.Point(540, 520)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(100, 21)
        Me.RB1.TabIndex = 79
        Me.RB1.Text = "Sales"
        Me.RB1.UseVisualStyleBackColor = True
        Me.RB1.Visible = False
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.Location = New System.Drawing.Point(660, 520)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(100, 21)
        Me.RB2.TabIndex = 80
        Me.RB2.Text = "Clients"
        Me.RB2.UseVisualStyleBackColor = True
        Me.RB2.Visible = False
        '
        'RB3
        '
        Me.RB3.AutoSize = True
        Me.RB3.Location = New System.Drawing.Point(780, 520)
        Me.RB3.Name = "RB3"
        Me.RB3.Size = New System.Drawing.Size(100, 21)
        Me.RB3.TabIndex = 81
        Me.RB3.Text = "Appointments"
        Me.RB3.UseVisualStyleBackColor = True
        Me.RB3.Visible = False
        '
        'Chart_Sales
        '
        Me.Chart_Sales.Location = New System.Drawing.Point(1020, 64)
        Me.Chart_Sales.Name = "Chart_Sales"
        Me.Chart_Sales.Size = New System.Drawing.Size(200, 150)
        Me.Chart_Sales.TabIndex = 82
        Me.Chart_Sales.Visible = False
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel39.Location = New System.Drawing.Point(10, 8)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel39.Size = New System.Drawing.Size(1000, 42)
        Me.Panel39.TabIndex = 83
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 10)
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 84
        Me.Label20.Text = "RECEIPT VOUCHERS"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(386, 10)
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 85
        Me.Label21.Text = "Cash, credit card and cheque receipts"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(10, 50)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel2.Size = New System.Drawing.Size(1000, 4)
        Me.Panel2.TabIndex = 86
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Location = New System.Drawing.Point(250, 64)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel31.Size = New System.Drawing.Size(230, 38)
        Me.Panel31.TabIndex = 87
        '
        'L_Main_A
        '
        Me.L_Main_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_Main_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Main_A.ForeColor = System.Drawing.Color.Black
        Me.L_Main_A.Name = "L_Main_A"
        Me.L_Main_A.Size = New System.Drawing.Size(222, 30)
        Me.L_Main_A.TabIndex = 88
        Me.L_Main_A.Text = "Total"
        Me.L_Main_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Location = New System.Drawing.Point(490, 64)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel34.Size = New System.Drawing.Size(230, 38)
        Me.Panel34.TabIndex = 89
        '
        'L_Secondary_A
        '
        Me.L_Secondary_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_Secondary_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Secondary_A.ForeColor = System.Drawing.Color.Black
        Me.L_Secondary_A.Name = "L_Secondary_A"
        Me.L_Secondary_A.Size = New System.Drawing.Size(222, 30)
        Me.L_Secondary_A.TabIndex = 90
        Me.L_Secondary_A.Text = "Total"
        Me.L_Secondary_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Location = New System.Drawing.Point(10, 108)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel37.Size = New System.Drawing.Size(230, 38)
        Me.Panel37.TabIndex = 91
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(222, 30)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "CASH"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.White
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Location = New System.Drawing.Point(250, 108)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel33.Size = New System.Drawing.Size(230, 38)
        Me.Panel33.TabIndex = 93
        '
        'T_Total_MAIN_Cash
        '
        Me.T_Total_MAIN_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_MAIN_Cash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Total_MAIN_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Total_MAIN_Cash.Name = "T_Total_MAIN_Cash"
        Me.T_Total_MAIN_Cash.ReadOnly = True
        Me.T_Total_MAIN_Cash.Size = New System.Drawing.Size(222, 30)
        Me.T_Total_MAIN_Cash.TabIndex = 94
        Me.T_Total_MAIN_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.White
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Location = New System.Drawing.Point(490, 108)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel36.Size = New System.Drawing.Size(230, 38)
        Me.Panel36.TabIndex = 95
        '
        'T_Total_LBP_Cash
        '
        Me.T_Total_LBP_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Cash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Total_LBP_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Total_LBP_Cash.Name = "T_Total_LBP_Cash"
        Me.T_Total_LBP_Cash.ReadOnly = True
        Me.T_Total_LBP_Cash.Size = New System.Drawing.Size(222, 30)
        Me.T_Total_LBP_Cash.TabIndex = 96
        Me.T_Total_LBP_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Location = New System.Drawing.Point(10, 152)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel29.Size = New System.Drawing.Size(230, 38)
        Me.Panel29.TabIndex = 97
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(222, 30)
        Me.Label9.TabIndex = 98
        Me.Label9.Text = "CREDIT CARD"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.White
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Location = New System.Drawing.Point(250, 152)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel28.Size = New System.Drawing.Size(230, 38)
        Me.Panel28.TabIndex = 99
        '
        'T_Total_USD_Visa
        '
        Me.T_Total_USD_Visa.BackColor = System.Drawing.Color.White
        Me.T_Total_USD_Visa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Total_USD_Visa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Total_USD_Visa.Name = "T_Total_USD_Visa"
        Me.T_Total_USD_Visa.ReadOnly = True
        Me.T_Total_USD_Visa.Size = New System.Drawing.Size(222, 30)
        Me.T_Total_USD_Visa.TabIndex = 100
        Me.T_Total_USD_Visa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.White
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Location = New System.Drawing.Point(490, 152)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel35.Size = New System.Drawing.Size(230, 38)
        Me.Panel35.TabIndex = 101
        '
        'T_Total_LBP_Visa
        '
        Me.T_Total_LBP_Visa.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Visa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Total_LBP_Visa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Total_LBP_Visa.Name = "T_Total_LBP_Visa"
        Me.T_Total_LBP_Visa.ReadOnly = True
        Me.T_Total_LBP_Visa.Size = New System.Drawing.Size(222, 30)
        Me.T_Total_LBP_Visa.TabIndex = 102
        Me.T_Total_LBP_Visa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Location = New System.Drawing.Point(10, 196)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel26.Size = New System.Drawing.Size(230, 38)
        Me.Panel26.TabIndex = 103
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(222, 30)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "CHEQUES"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.White
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Location = New System.Drawing.Point(250, 196)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel30.Size = New System.Drawing.Size(230, 38)
        Me.Panel30.TabIndex = 105
        '
        'T_Total_USD_Cheques
        '
        Me.T_Total_USD_Cheques.BackColor = System.Drawing.Color.White
        Me.T_Total_USD_Cheques.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Total_USD_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Total_USD_Cheques.Name = "T_Total_USD_Cheques"
        Me.T_Total_USD_Cheques.ReadOnly = True
        Me.T_Total_USD_Cheques.Size = New System.Drawing.Size(222, 30)
        Me.T_Total_USD_Cheques.TabIndex = 106
        Me.T_Total_USD_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.White
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Location = New System.Drawing.Point(490, 196)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel32.Size = New System.Drawing.Size(230, 38)
        Me.Panel32.TabIndex = 107
        '
        'T_Total_LBP_Cheques
        '
        Me.T_Total_LBP_Cheques.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Cheques.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Total_LBP_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Total_LBP_Cheques.Name = "T_Total_LBP_Cheques"
        Me.T_Total_LBP_Cheques.ReadOnly = True
        Me.T_Total_LBP_Cheques.Size = New System.Drawing.Size(222, 30)
        Me.T_Total_LBP_Cheques.TabIndex = 108
        Me.T_Total_LBP_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(10, 246)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 40)
        Me.Button1.TabIndex = 109
        Me.Button1.Text = "CASH REPORT"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel38.Location = New System.Drawing.Point(10, 8)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel38.Size = New System.Drawing.Size(1000, 42)
        Me.Panel38.TabIndex = 110
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 10)
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 111
        Me.Label19.Text = "PAYMENT VOUCHERS"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(386, 10)
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 112
        Me.Label18.Text = "Cash and cheque payments"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(10, 50)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel3.Size = New System.Drawing.Size(1000, 4)
        Me.Panel3.TabIndex = 113
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 74)
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 114
        Me.Label8.Text = "SUPPLIERS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Location = New System.Drawing.Point(250, 64)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel49.Size = New System.Drawing.Size(230, 38)
        Me.Panel49.TabIndex = 115
        '
        'L_Main_B
        '
        Me.L_Main_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_Main_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Main_B.ForeColor = System.Drawing.Color.Black
        Me.L_Main_B.Name = "L_Main_B"
        Me.L_Main_B.Size = New System.Drawing.Size(222, 30)
        Me.L_Main_B.TabIndex = 116
        Me.L_Main_B.Text = "Total"
        Me.L_Main_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Location = New System.Drawing.Point(490, 64)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel43.Size = New System.Drawing.Size(230, 38)
        Me.Panel43.TabIndex = 117
        '
        'L_Secondary_B
        '
        Me.L_Secondary_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_Secondary_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Secondary_B.ForeColor = System.Drawing.Color.Black
        Me.L_Secondary_B.Name = "L_Secondary_B"
        Me.L_Secondary_B.Size = New System.Drawing.Size(222, 30)
        Me.L_Secondary_B.TabIndex = 118
        Me.L_Secondary_B.Text = "Total"
        Me.L_Secondary_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Location = New System.Drawing.Point(10, 108)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel48.Size = New System.Drawing.Size(230, 38)
        Me.Panel48.TabIndex = 119
        '
        'Label26
        '
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(222, 30)
        Me.Label26.TabIndex = 120
        Me.Label26.Text = "CASH"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.White
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Location = New System.Drawing.Point(250, 108)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel51.Size = New System.Drawing.Size(230, 38)
        Me.Panel51.TabIndex = 121
        '
        'T_PMT_USD_Cash
        '
        Me.T_PMT_USD_Cash.BackColor = System.Drawing.Color.White
        Me.T_PMT_USD_Cash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_PMT_USD_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_PMT_USD_Cash.Name = "T_PMT_USD_Cash"
        Me.T_PMT_USD_Cash.ReadOnly = True
        Me.T_PMT_USD_Cash.Size = New System.Drawing.Size(222, 30)
        Me.T_PMT_USD_Cash.TabIndex = 122
        Me.T_PMT_USD_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.White
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Location = New System.Drawing.Point(490, 108)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel47.Size = New System.Drawing.Size(230, 38)
        Me.Panel47.TabIndex = 123
        '
        'T_PMT_LBP_Cash
        '
        Me.T_PMT_LBP_Cash.BackColor = System.Drawing.Color.White
        Me.T_PMT_LBP_Cash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_PMT_LBP_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_PMT_LBP_Cash.Name = "T_PMT_LBP_Cash"
        Me.T_PMT_LBP_Cash.ReadOnly = True
        Me.T_PMT_LBP_Cash.Size = New System.Drawing.Size(222, 30)
        Me.T_PMT_LBP_Cash.TabIndex = 124
        Me.T_PMT_LBP_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Location = New System.Drawing.Point(10, 152)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel44.Size = New System.Drawing.Size(230, 38)
        Me.Panel44.TabIndex = 125
        '
        'Label23
        '
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(222, 30)
        Me.Label23.TabIndex = 126
        Me.Label23.Text = "CHEQUES"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.White
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Location = New System.Drawing.Point(250, 152)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel50.Size = New System.Drawing.Size(230, 38)
        Me.Panel50.TabIndex = 127
        '
        'T_PMT_USD_Cheques
        '
        Me.T_PMT_USD_Cheques.BackColor = System.Drawing.Color.White
        Me.T_PMT_USD_Cheques.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_PMT_USD_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_PMT_USD_Cheques.Name = "T_PMT_USD_Cheques"
        Me.T_PMT_USD_Cheques.ReadOnly = True
        Me.T_PMT_USD_Cheques.Size = New System.Drawing.Size(222, 30)
        Me.T_PMT_USD_Cheques.TabIndex = 128
        Me.T_PMT_USD_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.White
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Location = New System.Drawing.Point(490, 152)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel45.Size = New System.Drawing.Size(230, 38)
        Me.Panel45.TabIndex = 129
        '
        'T_PMT_LBP_Cheques
        '
        Me.T_PMT_LBP_Cheques.BackColor = System.Drawing.Color.White
        Me.T_PMT_LBP_Cheques.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_PMT_LBP_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_PMT_LBP_Cheques.Name = "T_PMT_LBP_Cheques"
        Me.T_PMT_LBP_Cheques.ReadOnly = True
        Me.T_PMT_LBP_Cheques.Size = New System.Drawing.Size(222, 30)
        Me.T_PMT_LBP_Cheques.TabIndex = 130
        Me.T_PMT_LBP_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(10, 250)
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 131
        Me.Label33.Text = "CLIENTS"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel71.Location = New System.Drawing.Point(250, 240)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel71.Size = New System.Drawing.Size(230, 38)
        Me.Panel71.TabIndex = 132
        '
        'L_Main_C
        '
        Me.L_Main_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_Main_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Main_C.ForeColor = System.Drawing.Color.Black
        Me.L_Main_C.Name = "L_Main_C"
        Me.L_Main_C.Size = New System.Drawing.Size(222, 30)
        Me.L_Main_C.TabIndex = 133
        Me.L_Main_C.Text = "Total"
        Me.L_Main_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Location = New System.Drawing.Point(490, 240)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel66.Size = New System.Drawing.Size(230, 38)
        Me.Panel66.TabIndex = 134
        '
        'L_Secondary_C
        '
        Me.L_Secondary_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_Secondary_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Secondary_C.ForeColor = System.Drawing.Color.Black
        Me.L_Secondary_C.Name = "L_Secondary_C"
        Me.L_Secondary_C.Size = New System.Drawing.Size(222, 30)
        Me.L_Secondary_C.TabIndex = 135
        Me.L_Secondary_C.Text = "Total"
        Me.L_Secondary_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel67.Location = New System.Drawing.Point(10, 284)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel67.Size = New System.Drawing.Size(230, 38)
        Me.Panel67.TabIndex = 136
        '
        'Label40
        '
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(222, 30)
        Me.Label40.TabIndex = 137
        Me.Label40.Text = "CASH"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.White
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel73.Location = New System.Drawing.Point(250, 284)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel73.Size = New System.Drawing.Size(230, 38)
        Me.Panel73.TabIndex = 138
        '
        'T_C_PMT_USD_Cash
        '
        Me.T_C_PMT_USD_Cash.BackColor = System.Drawing.Color.White
        Me.T_C_PMT_USD_Cash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_C_PMT_USD_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_C_PMT_USD_Cash.Name = "T_C_PMT_USD_Cash"
        Me.T_C_PMT_USD_Cash.ReadOnly = True
        Me.T_C_PMT_USD_Cash.Size = New System.Drawing.Size(222, 30)
        Me.T_C_PMT_USD_Cash.TabIndex = 139
        Me.T_C_PMT_USD_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.White
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Location = New System.Drawing.Point(490, 284)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel69.Size = New System.Drawing.Size(230, 38)
        Me.Panel69.TabIndex = 140
        '
        'T_C_PMT_LBP_Cash
        '
        Me.T_C_PMT_LBP_Cash.BackColor = System.Drawing.Color.White
        Me.T_C_PMT_LBP_Cash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_C_PMT_LBP_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_C_PMT_LBP_Cash.Name = "T_C_PMT_LBP_Cash"
        Me.T_C_PMT_LBP_Cash.ReadOnly = True
        Me.T_C_PMT_LBP_Cash.Size = New System.Drawing.Size(222, 30)
        Me.T_C_PMT_LBP_Cash.TabIndex = 141
        Me.T_C_PMT_LBP_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel70.Location = New System.Drawing.Point(10, 328)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel70.Size = New System.Drawing.Size(230, 38)
        Me.Panel70.TabIndex = 142
        '
        'Label41
        '
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(222, 30)
        Me.Label41.TabIndex = 143
        Me.Label41.Text = "CHEQUES"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.White
        Me.Panel72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel72.Location = New System.Drawing.Point(250, 328)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel72.Size = New System.Drawing.Size(230, 38)
        Me.Panel72.TabIndex = 144
        '
        'T_C_PMT_USD_Cheques
        '
        Me.T_C_PMT_USD_Cheques.BackColor = System.Drawing.Color.White
        Me.T_C_PMT_USD_Cheques.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_C_PMT_USD_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_C_PMT_USD_Cheques.Name = "T_C_PMT_USD_Cheques"
        Me.T_C_PMT_USD_Cheques.ReadOnly = True
        Me.T_C_PMT_USD_Cheques.Size = New System.Drawing.Size(222, 30)
        Me.T_C_PMT_USD_Cheques.TabIndex = 145
        Me.T_C_PMT_USD_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.White
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Location = New System.Drawing.Point(490, 328)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel68.Size = New System.Drawing.Size(230, 38)
        Me.Panel68.TabIndex = 146
        '
        'T_C_PMT_LBP_Cheques
        '
        Me.T_C_PMT_LBP_Cheques.BackColor = System.Drawing.Color.White
        Me.T_C_PMT_LBP_Cheques.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_C_PMT_LBP_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_C_PMT_LBP_Cheques.Name = "T_C_PMT_LBP_Cheques"
        Me.T_C_PMT_LBP_Cheques.ReadOnly = True
        Me.T_C_PMT_LBP_Cheques.Size = New System.Drawing.Size(222, 30)
        Me.T_C_PMT_LBP_Cheques.TabIndex = 147
        Me.T_C_PMT_LBP_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel40.Location = New System.Drawing.Point(10, 8)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel40.Size = New System.Drawing.Size(1000, 42)
        Me.Panel40.TabIndex = 148
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 10)
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 149
        Me.Label22.Text = "EXPENSES AND PURCHASES"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(10, 50)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel4.Size = New System.Drawing.Size(1000, 4)
        Me.Panel4.TabIndex = 150
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Location = New System.Drawing.Point(10, 64)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel58.Size = New System.Drawing.Size(230, 38)
        Me.Panel58.TabIndex = 151
        '
        'Label29
        '
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(222, 30)
        Me.Label29.TabIndex = 152
        Me.Label29.Text = "EXPENSES"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel53.Location = New System.Drawing.Point(250, 64)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel53.Size = New System.Drawing.Size(230, 38)
        Me.Panel53.TabIndex = 153
        '
        'L_Main_D
        '
        Me.L_Main_D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_Main_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Main_D.ForeColor = System.Drawing.Color.Black
        Me.L_Main_D.Name = "L_Main_D"
        Me.L_Main_D.Size = New System.Drawing.Size(222, 30)
        Me.L_Main_D.TabIndex = 154
        Me.L_Main_D.Text = "Total"
        Me.L_Main_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Location = New System.Drawing.Point(490, 64)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel55.Size = New System.Drawing.Size(230, 38)
        Me.Panel55.TabIndex = 155
        '
        'L_Secondary_D
        '
        Me.L_Secondary_D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_Secondary_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Secondary_D.ForeColor = System.Drawing.Color.Black
        Me.L_Secondary_D.Name = "L_Secondary_D"
        Me.L_Secondary_D.Size = New System.Drawing.Size(222, 30)
        Me.L_Secondary_D.TabIndex = 156
        Me.L_Secondary_D.Text = "Total"
        Me.L_Secondary_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Location = New System.Drawing.Point(10, 108)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel65.Size = New System.Drawing.Size(230, 38)
        Me.Panel65.TabIndex = 157
        '
        'Label39
        '
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(222, 30)
        Me.Label39.TabIndex = 158
        Me.Label39.Text = "EXPENSES"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.White
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Location = New System.Drawing.Point(250, 108)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel62.Size = New System.Drawing.Size(230, 38)
        Me.Panel62.TabIndex = 159
        '
        'T_Expense_USD
        '
        Me.T_Expense_USD.BackColor = System.Drawing.Color.White
        Me.T_Expense_USD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Expense_USD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Expense_USD.Name = "T_Expense_USD"
        Me.T_Expense_USD.ReadOnly = True
        Me.T_Expense_USD.Size = New System.Drawing.Size(222, 30)
        Me.T_Expense_USD.TabIndex = 160
        Me.T_Expense_USD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.White
        Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel63.Location = New System.Drawing.Point(490, 108)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel63.Size = New System.Drawing.Size(230, 38)
        Me.Panel63.TabIndex = 161
        '
        'T_Expense_LBP
        '
        Me.T_Expense_LBP.BackColor = System.Drawing.Color.White
        Me.T_Expense_LBP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Expense_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Expense_LBP.Name = "T_Expense_LBP"
        Me.T_Expense_LBP.ReadOnly = True
        Me.T_Expense_LBP.Size = New System.Drawing.Size(222, 30)
        Me.T_Expense_LBP.TabIndex = 162
        Me.T_Expense_LBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Location = New System.Drawing.Point(10, 196)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel60.Size = New System.Drawing.Size(230, 38)
        Me.Panel60.TabIndex = 163
        '
        'Label36
        '
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(222, 30)
        Me.Label36.TabIndex = 164
        Me.Label36.Text = "PURCHASES"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Location = New System.Drawing.Point(250, 196)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel59.Size = New System.Drawing.Size(230, 38)
        Me.Panel59.TabIndex = 165
        '
        'L_Main_E
        '
        Me.L_Main_E.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_Main_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Main_E.ForeColor = System.Drawing.Color.Black
        Me.L_Main_E.Name = "L_Main_E"
        Me.L_Main_E.Size = New System.Drawing.Size(222, 30)
        Me.L_Main_E.TabIndex = 166
        Me.L_Main_E.Text = "Total"
        Me.L_Main_E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Location = New System.Drawing.Point(490, 196)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel61.Size = New System.Drawing.Size(230, 38)
        Me.Panel61.TabIndex = 167
        '
        'L_Secondary_E
        '
        Me.L_Secondary_E.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_Secondary_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_Secondary_E.ForeColor = System.Drawing.Color.Black
        Me.L_Secondary_E.Name = "L_Secondary_E"
        Me.L_Secondary_E.Size = New System.Drawing.Size(222, 30)
        Me.L_Secondary_E.TabIndex = 168
        Me.L_Secondary_E.Text = "Total"
        Me.L_Secondary_E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Location = New System.Drawing.Point(10, 240)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel64.Size = New System.Drawing.Size(230, 38)
        Me.Panel64.TabIndex = 169
        '
        'Label37
        '
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(222, 30)
        Me.Label37.TabIndex = 170
        Me.Label37.Text = "PURCHASES"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.White
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Location = New System.Drawing.Point(250, 240)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel56.Size = New System.Drawing.Size(230, 38)
        Me.Panel56.TabIndex = 171
        '
        'T_Total_Expesnes_USD_PP
        '
        Me.T_Total_Expesnes_USD_PP.BackColor = System.Drawing.Color.White
        Me.T_Total_Expesnes_USD_PP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Total_Expesnes_USD_PP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Total_Expesnes_USD_PP.Name = "T_Total_Expesnes_USD_PP"
        Me.T_Total_Expesnes_USD_PP.ReadOnly = True
        Me.T_Total_Expesnes_USD_PP.Size = New System.Drawing.Size(222, 30)
        Me.T_Total_Expesnes_USD_PP.TabIndex = 172
        Me.T_Total_Expesnes_USD_PP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.White
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Location = New System.Drawing.Point(490, 240)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel57.Size = New System.Drawing.Size(230, 38)
        Me.Panel57.TabIndex = 173
        '
        'T_Total_Expesnes_LBP_PP
        '
        Me.T_Total_Expesnes_LBP_PP.BackColor = System.Drawing.Color.White
        Me.T_Total_Expesnes_LBP_PP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_Total_Expesnes_LBP_PP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_Total_Expesnes_LBP_PP.Name = "T_Total_Expesnes_LBP_PP"
        Me.T_Total_Expesnes_LBP_PP.ReadOnly = True
        Me.T_Total_Expesnes_LBP_PP.Size = New System.Drawing.Size(222, 30)
        Me.T_Total_Expesnes_LBP_PP.TabIndex = 174
        Me.T_Total_Expesnes_LBP_PP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(10, 328)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(230, 40)
        Me.Button8.TabIndex = 175
        Me.Button8.Text = "PURCHASES / EXPENSES"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel74.Location = New System.Drawing.Point(10, 8)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel74.Size = New System.Drawing.Size(1000, 42)
        Me.Panel74.TabIndex = 176
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 10)
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold)
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Label57.Name = "Label57"
        Me.Label57.TabIndex = 177
        Me.Label57.Text = "ADJUSTMENTS"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(10, 50)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel5.Size = New System.Drawing.Size(1000, 4)
        Me.Panel5.TabIndex = 178
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel83.Location = New System.Drawing.Point(250, 64)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel83.Size = New System.Drawing.Size(230, 38)
        Me.Panel83.TabIndex = 179
        '
        'L_ADJ_SUPPLIERS
        '
        Me.L_ADJ_SUPPLIERS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_ADJ_SUPPLIERS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_ADJ_SUPPLIERS.ForeColor = System.Drawing.Color.Black
        Me.L_ADJ_SUPPLIERS.Name = "L_ADJ_SUPPLIERS"
        Me.L_ADJ_SUPPLIERS.Size = New System.Drawing.Size(222, 30)
        Me.L_ADJ_SUPPLIERS.TabIndex = 180
        Me.L_ADJ_SUPPLIERS.Text = "Suppliers"
        Me.L_ADJ_SUPPLIERS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel77.Location = New System.Drawing.Point(10, 108)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel77.Size = New System.Drawing.Size(230, 38)
        Me.Panel77.TabIndex = 181
        '
        'Label44
        '
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(222, 30)
        Me.Label44.TabIndex = 182
        Me.Label44.Text = "DEBIT"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.White
        Me.Panel84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel84.Location = New System.Drawing.Point(250, 108)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel84.Size = New System.Drawing.Size(230, 38)
        Me.Panel84.TabIndex = 183
        '
        'T_S_DR
        '
        Me.T_S_DR.BackColor = System.Drawing.Color.White
        Me.T_S_DR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_S_DR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_S_DR.Name = "T_S_DR"
        Me.T_S_DR.ReadOnly = True
        Me.T_S_DR.Size = New System.Drawing.Size(222, 30)
        Me.T_S_DR.TabIndex = 184
        Me.T_S_DR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Location = New System.Drawing.Point(10, 152)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel79.Size = New System.Drawing.Size(230, 38)
        Me.Panel79.TabIndex = 185
        '
        'Label47
        '
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(222, 30)
        Me.Label47.TabIndex = 186
        Me.Label47.Text = "CREDIT"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.White
        Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel86.Location = New System.Drawing.Point(250, 152)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel86.Size = New System.Drawing.Size(230, 38)
        Me.Panel86.TabIndex = 187
        '
        'T_S_CR
        '
        Me.T_S_CR.BackColor = System.Drawing.Color.White
        Me.T_S_CR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_S_CR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_S_CR.Name = "T_S_CR"
        Me.T_S_CR.ReadOnly = True
        Me.T_S_CR.Size = New System.Drawing.Size(222, 30)
        Me.T_S_CR.TabIndex = 188
        Me.T_S_CR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel78.Location = New System.Drawing.Point(780, 64)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel78.Size = New System.Drawing.Size(230, 38)
        Me.Panel78.TabIndex = 189
        '
        'L_ADJ_CLIENTS
        '
        Me.L_ADJ_CLIENTS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_ADJ_CLIENTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.L_ADJ_CLIENTS.ForeColor = System.Drawing.Color.Black
        Me.L_ADJ_CLIENTS.Name = "L_ADJ_CLIENTS"
        Me.L_ADJ_CLIENTS.Size = New System.Drawing.Size(222, 30)
        Me.L_ADJ_CLIENTS.TabIndex = 190
        Me.L_ADJ_CLIENTS.Text = "Clients"
        Me.L_ADJ_CLIENTS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel85.Location = New System.Drawing.Point(540, 108)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel85.Size = New System.Drawing.Size(230, 38)
        Me.Panel85.TabIndex = 191
        '
        'Label49
        '
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(222, 30)
        Me.Label49.TabIndex = 192
        Me.Label49.Text = "DEBIT"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.White
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel81.Location = New System.Drawing.Point(780, 108)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel81.Size = New System.Drawing.Size(230, 38)
        Me.Panel81.TabIndex = 193
        '
        'T_C_DR
        '
        Me.T_C_DR.BackColor = System.Drawing.Color.White
        Me.T_C_DR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_C_DR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_C_DR.Name = "T_C_DR"
        Me.T_C_DR.ReadOnly = True
        Me.T_C_DR.Size = New System.Drawing.Size(222, 30)
        Me.T_C_DR.TabIndex = 194
        Me.T_C_DR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel80.Location = New System.Drawing.Point(540, 152)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel80.Size = New System.Drawing.Size(230, 38)
        Me.Panel80.TabIndex = 195
        '
        'Label46
        '
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(222, 30)
        Me.Label46.TabIndex = 196
        Me.Label46.Text = "CREDIT"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.White
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Location = New System.Drawing.Point(780, 152)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel27.Size = New System.Drawing.Size(230, 38)
        Me.Panel27.TabIndex = 197
        '
        'T_C_CR
        '
        Me.T_C_CR.BackColor = System.Drawing.Color.White
        Me.T_C_CR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_C_CR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.T_C_CR.Name = "T_C_CR"
        Me.T_C_CR.ReadOnly = True
        Me.T_C_CR.Size = New System.Drawing.Size(222, 30)
        Me.T_C_CR.TabIndex = 198
        Me.T_C_CR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(10, 240)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(230, 40)
        Me.Button10.TabIndex = 199
        Me.Button10.Text = "ADJUSTMENTS REPORT"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(1180, 700)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.Size = New System.Drawing.Size(60, 40)
        Me.DG_Temp.TabIndex = 200
        Me.DG_Temp.Visible = False
        Me.Panel1.Controls.Add(Me.B1)
        Me.Panel1.Controls.Add(Me.B2)
        Me.Panel1.Controls.Add(Me.B3)
        Me.Panel1.Controls.Add(Me.B4)
        Me.Panel1.Controls.Add(Me.B5)
        Me.Panel1.Controls.Add(Me.B6)
        Me.TC_Main.Controls.Add(Me.TD1)
        Me.TC_Main.Controls.Add(Me.TD2)
        Me.TC_Main.Controls.Add(Me.TD3)
        Me.TC_Main.Controls.Add(Me.TD4)
        Me.TC_Main.Controls.Add(Me.TD5)
        Me.TD1.Controls.Add(Me.Panel41)
        Me.TD1.Controls.Add(Me.Panel82)
        Me.TD1.Controls.Add(Me.Panel14)
        Me.TD1.Controls.Add(Me.Panel16)
        Me.TD1.Controls.Add(Me.Panel12)
        Me.TD1.Controls.Add(Me.Panel13)
        Me.TD1.Controls.Add(Me.Panel15)
        Me.TD1.Controls.Add(Me.Panel18)
        Me.TD1.Controls.Add(Me.Panel10)
        Me.TD1.Controls.Add(Me.Panel11)
        Me.TD1.Controls.Add(Me.Panel17)
        Me.TD1.Controls.Add(Me.Panel19)
        Me.TD1.Controls.Add(Me.Panel8)
        Me.TD1.Controls.Add(Me.Panel7)
        Me.TD1.Controls.Add(Me.Panel6)
        Me.TD1.Controls.Add(Me.Panel9)
        Me.TD1.Controls.Add(Me.Panel87)
        Me.TD1.Controls.Add(Me.Panel88)
        Me.TD1.Controls.Add(Me.B_More_Details)
        Me.TD1.Controls.Add(Me.Panel20)
        Me.TD1.Controls.Add(Me.Panel25)
        Me.TD1.Controls.Add(Me.Panel21)
        Me.TD1.Controls.Add(Me.Panel24)
        Me.TD1.Controls.Add(Me.Panel23)
        Me.TD1.Controls.Add(Me.Panel22)
        Me.TD1.Controls.Add(Me.P2_Money_Transfers)
        Me.TD1.Controls.Add(Me.P1_Money_Transfers)
        Me.TD1.Controls.Add(Me.Panel42)
        Me.TD1.Controls.Add(Me.Panel46)
        Me.TD1.Controls.Add(Me.Panel52)
        Me.TD1.Controls.Add(Me.Panel54)
        Me.TD1.Controls.Add(Me.Button9)
        Me.TD1.Controls.Add(Me.RB1)
        Me.TD1.Controls.Add(Me.RB2)
        Me.TD1.Controls.Add(Me.RB3)
        Me.TD1.Controls.Add(Me.Chart_Sales)
        Me.Panel41.Controls.Add(Me.Label28)
        Me.Panel14.Controls.Add(Me.Label13)
        Me.Panel16.Controls.Add(Me.T_Sales_Gross_Sales)
        Me.Panel12.Controls.Add(Me.Label11)
        Me.Panel13.Controls.Add(Me.T_Sales_Discounts)
        Me.Panel15.Controls.Add(Me.Label14)
        Me.Panel18.Controls.Add(Me.T_Total_Returns)
        Me.Panel10.Controls.Add(Me.Label7)
        Me.Panel11.Controls.Add(Me.T_Sales_After_Returns)
        Me.Panel17.Controls.Add(Me.Label17)
        Me.Panel19.Controls.Add(Me.T_Total_Cost)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel7.Controls.Add(Me.T_Revenues)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel9.Controls.Add(Me.T_Revenue_Percentage)
        Me.Panel87.Controls.Add(Me.Label10)
        Me.Panel88.Controls.Add(Me.T_Total_Tax)
        Me.Panel20.Controls.Add(Me.Label2)
        Me.Panel25.Controls.Add(Me.T_Repairs_Total_Selling_Price)
        Me.Panel21.Controls.Add(Me.Label3)
        Me.Panel24.Controls.Add(Me.T_Repairs_Total_Cost)
        Me.Panel23.Controls.Add(Me.Label25)
        Me.Panel22.Controls.Add(Me.T_Repairs_Total_Revenue)
        Me.P2_Money_Transfers.Controls.Add(Me.Label30)
        Me.P1_Money_Transfers.Controls.Add(Me.T_Money_Transfers)
        Me.Panel42.Controls.Add(Me.L_Net_Revenue)
        Me.Panel46.Controls.Add(Me.T_Net_Revenue)
        Me.Panel52.Controls.Add(Me.L_Net_Cash)
        Me.Panel54.Controls.Add(Me.T_Net_Cash)
        Me.TD2.Controls.Add(Me.Panel39)
        Me.TD2.Controls.Add(Me.Panel2)
        Me.TD2.Controls.Add(Me.Panel31)
        Me.TD2.Controls.Add(Me.Panel34)
        Me.TD2.Controls.Add(Me.Panel37)
        Me.TD2.Controls.Add(Me.Panel33)
        Me.TD2.Controls.Add(Me.Panel36)
        Me.TD2.Controls.Add(Me.Panel29)
        Me.TD2.Controls.Add(Me.Panel28)
        Me.TD2.Controls.Add(Me.Panel35)
        Me.TD2.Controls.Add(Me.Panel26)
        Me.TD2.Controls.Add(Me.Panel30)
        Me.TD2.Controls.Add(Me.Panel32)
        Me.TD2.Controls.Add(Me.Button1)
        Me.Panel39.Controls.Add(Me.Label20)
        Me.Panel39.Controls.Add(Me.Label21)
        Me.Panel31.Controls.Add(Me.L_Main_A)
        Me.Panel34.Controls.Add(Me.L_Secondary_A)
        Me.Panel37.Controls.Add(Me.Label16)
        Me.Panel33.Controls.Add(Me.T_Total_MAIN_Cash)
        Me.Panel36.Controls.Add(Me.T_Total_LBP_Cash)
        Me.Panel29.Controls.Add(Me.Label9)
        Me.Panel28.Controls.Add(Me.T_Total_USD_Visa)
        Me.Panel35.Controls.Add(Me.T_Total_LBP_Visa)
        Me.Panel26.Controls.Add(Me.Label6)
        Me.Panel30.Controls.Add(Me.T_Total_USD_Cheques)
        Me.Panel32.Controls.Add(Me.T_Total_LBP_Cheques)
        Me.TD3.Controls.Add(Me.Panel38)
        Me.TD3.Controls.Add(Me.Panel3)
        Me.TD3.Controls.Add(Me.Label8)
        Me.TD3.Controls.Add(Me.Panel49)
        Me.TD3.Controls.Add(Me.Panel43)
        Me.TD3.Controls.Add(Me.Panel48)
        Me.TD3.Controls.Add(Me.Panel51)
        Me.TD3.Controls.Add(Me.Panel47)
        Me.TD3.Controls.Add(Me.Panel44)
        Me.TD3.Controls.Add(Me.Panel50)
        Me.TD3.Controls.Add(Me.Panel45)
        Me.TD3.Controls.Add(Me.Label33)
        Me.TD3.Controls.Add(Me.Panel71)
        Me.TD3.Controls.Add(Me.Panel66)
        Me.TD3.Controls.Add(Me.Panel67)
        Me.TD3.Controls.Add(Me.Panel73)
        Me.TD3.Controls.Add(Me.Panel69)
        Me.TD3.Controls.Add(Me.Panel70)
        Me.TD3.Controls.Add(Me.Panel72)
        Me.TD3.Controls.Add(Me.Panel68)
        Me.Panel38.Controls.Add(Me.Label19)
        Me.Panel38.Controls.Add(Me.Label18)
        Me.Panel49.Controls.Add(Me.L_Main_B)
        Me.Panel43.Controls.Add(Me.L_Secondary_B)
        Me.Panel48.Controls.Add(Me.Label26)
        Me.Panel51.Controls.Add(Me.T_PMT_USD_Cash)
        Me.Panel47.Controls.Add(Me.T_PMT_LBP_Cash)
        Me.Panel44.Controls.Add(Me.Label23)
        Me.Panel50.Controls.Add(Me.T_PMT_USD_Cheques)
        Me.Panel45.Controls.Add(Me.T_PMT_LBP_Cheques)
        Me.Panel71.Controls.Add(Me.L_Main_C)
        Me.Panel66.Controls.Add(Me.L_Secondary_C)
        Me.Panel67.Controls.Add(Me.Label40)
        Me.Panel73.Controls.Add(Me.T_C_PMT_USD_Cash)
        Me.Panel69.Controls.Add(Me.T_C_PMT_LBP_Cash)
        Me.Panel70.Controls.Add(Me.Label41)
        Me.Panel72.Controls.Add(Me.T_C_PMT_USD_Cheques)
        Me.Panel68.Controls.Add(Me.T_C_PMT_LBP_Cheques)
        Me.TD4.Controls.Add(Me.Panel40)
        Me.TD4.Controls.Add(Me.Panel4)
        Me.TD4.Controls.Add(Me.Panel58)
        Me.TD4.Controls.Add(Me.Panel53)
        Me.TD4.Controls.Add(Me.Panel55)
        Me.TD4.Controls.Add(Me.Panel65)
        Me.TD4.Controls.Add(Me.Panel62)
        Me.TD4.Controls.Add(Me.Panel63)
        Me.TD4.Controls.Add(Me.Panel60)
        Me.TD4.Controls.Add(Me.Panel59)
        Me.TD4.Controls.Add(Me.Panel61)
        Me.TD4.Controls.Add(Me.Panel64)
        Me.TD4.Controls.Add(Me.Panel56)
        Me.TD4.Controls.Add(Me.Panel57)
        Me.TD4.Controls.Add(Me.Button8)
        Me.Panel40.Controls.Add(Me.Label22)
        Me.Panel58.Controls.Add(Me.Label29)
        Me.Panel53.Controls.Add(Me.L_Main_D)
        Me.Panel55.Controls.Add(Me.L_Secondary_D)
        Me.Panel65.Controls.Add(Me.Label39)
        Me.Panel62.Controls.Add(Me.T_Expense_USD)
        Me.Panel63.Controls.Add(Me.T_Expense_LBP)
        Me.Panel60.Controls.Add(Me.Label36)
        Me.Panel59.Controls.Add(Me.L_Main_E)
        Me.Panel61.Controls.Add(Me.L_Secondary_E)
        Me.Panel64.Controls.Add(Me.Label37)
        Me.Panel56.Controls.Add(Me.T_Total_Expesnes_USD_PP)
        Me.Panel57.Controls.Add(Me.T_Total_Expesnes_LBP_PP)
        Me.TD5.Controls.Add(Me.Panel74)
        Me.TD5.Controls.Add(Me.Panel5)
        Me.TD5.Controls.Add(Me.Panel83)
        Me.TD5.Controls.Add(Me.Panel77)
        Me.TD5.Controls.Add(Me.Panel84)
        Me.TD5.Controls.Add(Me.Panel79)
        Me.TD5.Controls.Add(Me.Panel86)
        Me.TD5.Controls.Add(Me.Panel78)
        Me.TD5.Controls.Add(Me.Panel85)
        Me.TD5.Controls.Add(Me.Panel81)
        Me.TD5.Controls.Add(Me.Panel80)
        Me.TD5.Controls.Add(Me.Panel27)
        Me.TD5.Controls.Add(Me.Button10)
        Me.Panel74.Controls.Add(Me.Label57)
        Me.Panel83.Controls.Add(Me.L_ADJ_SUPPLIERS)
        Me.Panel77.Controls.Add(Me.Label44)
        Me.Panel84.Controls.Add(Me.T_S_DR)
        Me.Panel79.Controls.Add(Me.Label47)
        Me.Panel86.Controls.Add(Me.T_S_CR)
        Me.Panel78.Controls.Add(Me.L_ADJ_CLIENTS)
        Me.Panel85.Controls.Add(Me.Label49)
        Me.Panel81.Controls.Add(Me.T_C_DR)
        Me.Panel80.Controls.Add(Me.Label46)
        Me.Panel27.Controls.Add(Me.T_C_CR)
        '
        'z
        '
        Me.z.ClearBeforeFill = True
        '
        'Frm_Dashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1264, 761)
        Me.Controls.Add(Me.TC_Main)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DTP_TO)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.B_Sales)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button2)
        Me.Name = "Frm_Dashboard"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dashboard"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TC_Main.ResumeLayout(False)
        Me.TC_Main.PerformLayout()
        Me.TD1.ResumeLayout(False)
        Me.TD1.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel87.ResumeLayout(False)
        Me.Panel87.PerformLayout()
        Me.Panel88.ResumeLayout(False)
        Me.Panel88.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.P2_Money_Transfers.ResumeLayout(False)
        Me.P2_Money_Transfers.PerformLayout()
        Me.P1_Money_Transfers.ResumeLayout(False)
        Me.P1_Money_Transfers.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.TD2.ResumeLayout(False)
        Me.TD2.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.TD3.ResumeLayout(False)
        Me.TD3.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        Me.Panel71.ResumeLayout(False)
        Me.Panel71.PerformLayout()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        Me.Panel67.ResumeLayout(False)
        Me.Panel67.PerformLayout()
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        Me.Panel72.ResumeLayout(False)
        Me.Panel72.PerformLayout()
        Me.Panel68.ResumeLayout(False)
        Me.Panel68.PerformLayout()
        Me.TD4.ResumeLayout(False)
        Me.TD4.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.TD5.ResumeLayout(False)
        Me.TD5.PerformLayout()
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        Me.Panel83.ResumeLayout(False)
        Me.Panel83.PerformLayout()
        Me.Panel77.ResumeLayout(False)
        Me.Panel77.PerformLayout()
        Me.Panel84.ResumeLayout(False)
        Me.Panel84.PerformLayout()
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        Me.Panel86.ResumeLayout(False)
        Me.Panel86.PerformLayout()
        Me.Panel78.ResumeLayout(False)
        Me.Panel78.PerformLayout()
        Me.Panel85.ResumeLayout(False)
        Me.Panel85.PerformLayout()
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        Me.Panel80.ResumeLayout(False)
        Me.Panel80.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
