<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operation_Discount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operation_Discount))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.L_Main_Curr = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.L_New_Price_Equivalent = New System.Windows.Forms.Label()
        Me.T_New_Price_Equivalent = New System.Windows.Forms.TextBox()
        Me.L_New_Price_Main = New System.Windows.Forms.Label()
        Me.T_New_Price_Main = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.T_Item_Discount = New System.Windows.Forms.TextBox()
        Me.B_Set_Price = New System.Windows.Forms.Button()
        Me.B_Delete_Item = New System.Windows.Forms.Button()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Price_Main = New System.Windows.Forms.TextBox()
        Me.L_Price_Before_Discount_Main = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BP_Check_Item_Discount = New System.Windows.Forms.Button()
        Me.BP_Check_Main_New_Price = New System.Windows.Forms.Button()
        Me.BP_Check_Equivalent_New_Price = New System.Windows.Forms.Button()
        Me.T_Price_Equivalent = New System.Windows.Forms.TextBox()
        Me.L_Price_Before_Discount_Equivalent = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Unit_Price = New System.Windows.Forms.TextBox()
        Me.B_Update_Unit_Price = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Qty = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Modified_QTY = New System.Windows.Forms.TextBox()
        Me.BP_ADD = New System.Windows.Forms.Button()
        Me.BP_Deduct = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.Controls.Add(Me.L_Main_Curr)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(941, 49)
        Me.Panel1.TabIndex = 0
        '
        'L_Main_Curr
        '
        Me.L_Main_Curr.AutoSize = True
        Me.L_Main_Curr.Font = New System.Drawing.Font("Gotham Bold", 14.2!)
        Me.L_Main_Curr.ForeColor = System.Drawing.Color.White
        Me.L_Main_Curr.Location = New System.Drawing.Point(312, 9)
        Me.L_Main_Curr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Main_Curr.Name = "L_Main_Curr"
        Me.L_Main_Curr.Size = New System.Drawing.Size(214, 29)
        Me.L_Main_Curr.TabIndex = 1875
        Me.L_Main_Curr.Text = "ITEM DISCOUNT"
        Me.L_Main_Curr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.Location = New System.Drawing.Point(917, 48)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(25, 548)
        Me.Panel2.TabIndex = 1876
        '
        'L_New_Price_Equivalent
        '
        Me.L_New_Price_Equivalent.AutoSize = True
        Me.L_New_Price_Equivalent.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_New_Price_Equivalent.ForeColor = System.Drawing.Color.Black
        Me.L_New_Price_Equivalent.Location = New System.Drawing.Point(31, 491)
        Me.L_New_Price_Equivalent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_New_Price_Equivalent.Name = "L_New_Price_Equivalent"
        Me.L_New_Price_Equivalent.Size = New System.Drawing.Size(191, 20)
        Me.L_New_Price_Equivalent.TabIndex = 1918
        Me.L_New_Price_Equivalent.Text = "New Price Equivalent"
        '
        'T_New_Price_Equivalent
        '
        Me.T_New_Price_Equivalent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_New_Price_Equivalent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_New_Price_Equivalent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_New_Price_Equivalent.ForeColor = System.Drawing.Color.Black
        Me.T_New_Price_Equivalent.Location = New System.Drawing.Point(31, 514)
        Me.T_New_Price_Equivalent.Margin = New System.Windows.Forms.Padding(4)
        Me.T_New_Price_Equivalent.Name = "T_New_Price_Equivalent"
        Me.T_New_Price_Equivalent.Size = New System.Drawing.Size(187, 26)
        Me.T_New_Price_Equivalent.TabIndex = 3
        Me.T_New_Price_Equivalent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_New_Price_Main
        '
        Me.L_New_Price_Main.AutoSize = True
        Me.L_New_Price_Main.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_New_Price_Main.ForeColor = System.Drawing.Color.Black
        Me.L_New_Price_Main.Location = New System.Drawing.Point(31, 407)
        Me.L_New_Price_Main.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_New_Price_Main.Name = "L_New_Price_Main"
        Me.L_New_Price_Main.Size = New System.Drawing.Size(95, 20)
        Me.L_New_Price_Main.TabIndex = 1916
        Me.L_New_Price_Main.Text = "New Price"
        '
        'T_New_Price_Main
        '
        Me.T_New_Price_Main.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_New_Price_Main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_New_Price_Main.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_New_Price_Main.ForeColor = System.Drawing.Color.Black
        Me.T_New_Price_Main.Location = New System.Drawing.Point(31, 431)
        Me.T_New_Price_Main.Margin = New System.Windows.Forms.Padding(4)
        Me.T_New_Price_Main.Name = "T_New_Price_Main"
        Me.T_New_Price_Main.Size = New System.Drawing.Size(188, 26)
        Me.T_New_Price_Main.TabIndex = 2
        Me.T_New_Price_Main.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(31, 330)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(130, 20)
        Me.Label26.TabIndex = 1914
        Me.Label26.Text = "Item Discount"
        '
        'T_Item_Discount
        '
        Me.T_Item_Discount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Item_Discount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Item_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Item_Discount.ForeColor = System.Drawing.Color.Black
        Me.T_Item_Discount.Location = New System.Drawing.Point(31, 357)
        Me.T_Item_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Item_Discount.Name = "T_Item_Discount"
        Me.T_Item_Discount.Size = New System.Drawing.Size(188, 26)
        Me.T_Item_Discount.TabIndex = 1
        Me.T_Item_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Set_Price
        '
        Me.B_Set_Price.BackColor = System.Drawing.Color.Gray
        Me.B_Set_Price.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Set_Price.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Set_Price.FlatAppearance.BorderSize = 0
        Me.B_Set_Price.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Set_Price.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Set_Price.ForeColor = System.Drawing.Color.White
        Me.B_Set_Price.Location = New System.Drawing.Point(383, 414)
        Me.B_Set_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Set_Price.Name = "B_Set_Price"
        Me.B_Set_Price.Size = New System.Drawing.Size(208, 50)
        Me.B_Set_Price.TabIndex = 4
        Me.B_Set_Price.Text = "Set Discount"
        Me.B_Set_Price.UseVisualStyleBackColor = False
        '
        'B_Delete_Item
        '
        Me.B_Delete_Item.BackColor = System.Drawing.Color.Gray
        Me.B_Delete_Item.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Delete_Item.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Delete_Item.FlatAppearance.BorderSize = 0
        Me.B_Delete_Item.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Delete_Item.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Delete_Item.ForeColor = System.Drawing.Color.White
        Me.B_Delete_Item.Location = New System.Drawing.Point(383, 476)
        Me.B_Delete_Item.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Delete_Item.Name = "B_Delete_Item"
        Me.B_Delete_Item.Size = New System.Drawing.Size(208, 50)
        Me.B_Delete_Item.TabIndex = 5
        Me.B_Delete_Item.Text = "Delete Item"
        Me.B_Delete_Item.UseVisualStyleBackColor = False
        '
        'T_Barcode
        '
        Me.T_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(195, 57)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(452, 26)
        Me.T_Barcode.TabIndex = 1922
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(31, 60)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 20)
        Me.Label1.TabIndex = 1921
        Me.Label1.Text = "BARCODE"
        '
        'T_Description
        '
        Me.T_Description.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description.ForeColor = System.Drawing.Color.Black
        Me.T_Description.Location = New System.Drawing.Point(195, 91)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(452, 26)
        Me.T_Description.TabIndex = 1920
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(31, 97)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.TabIndex = 1919
        Me.Label4.Text = "DESCRIPTION"
        '
        'T_Price_Main
        '
        Me.T_Price_Main.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Price_Main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Price_Main.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Price_Main.ForeColor = System.Drawing.Color.Black
        Me.T_Price_Main.Location = New System.Drawing.Point(31, 160)
        Me.T_Price_Main.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Price_Main.Name = "T_Price_Main"
        Me.T_Price_Main.Size = New System.Drawing.Size(232, 26)
        Me.T_Price_Main.TabIndex = 1924
        '
        'L_Price_Before_Discount_Main
        '
        Me.L_Price_Before_Discount_Main.AutoSize = True
        Me.L_Price_Before_Discount_Main.BackColor = System.Drawing.Color.WhiteSmoke
        Me.L_Price_Before_Discount_Main.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Price_Before_Discount_Main.ForeColor = System.Drawing.Color.Black
        Me.L_Price_Before_Discount_Main.Location = New System.Drawing.Point(28, 137)
        Me.L_Price_Before_Discount_Main.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Price_Before_Discount_Main.Name = "L_Price_Before_Discount_Main"
        Me.L_Price_Before_Discount_Main.Size = New System.Drawing.Size(237, 20)
        Me.L_Price_Before_Discount_Main.TabIndex = 1923
        Me.L_Price_Before_Discount_Main.Text = "PRICE BEFORE DISCOUNT"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(686, 476)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(208, 50)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Cancel"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'BP_Check_Item_Discount
        '
        Me.BP_Check_Item_Discount.BackgroundImage = CType(resources.GetObject("BP_Check_Item_Discount.BackgroundImage"), System.Drawing.Image)
        Me.BP_Check_Item_Discount.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Check_Item_Discount.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.BP_Check_Item_Discount.FlatAppearance.BorderSize = 0
        Me.BP_Check_Item_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Check_Item_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Check_Item_Discount.ForeColor = System.Drawing.Color.White
        Me.BP_Check_Item_Discount.Location = New System.Drawing.Point(261, 330)
        Me.BP_Check_Item_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Check_Item_Discount.Name = "BP_Check_Item_Discount"
        Me.BP_Check_Item_Discount.Size = New System.Drawing.Size(55, 54)
        Me.BP_Check_Item_Discount.TabIndex = 1926
        Me.BP_Check_Item_Discount.UseVisualStyleBackColor = True
        '
        'BP_Check_Main_New_Price
        '
        Me.BP_Check_Main_New_Price.BackgroundImage = CType(resources.GetObject("BP_Check_Main_New_Price.BackgroundImage"), System.Drawing.Image)
        Me.BP_Check_Main_New_Price.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Check_Main_New_Price.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.BP_Check_Main_New_Price.FlatAppearance.BorderSize = 0
        Me.BP_Check_Main_New_Price.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Check_Main_New_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Check_Main_New_Price.ForeColor = System.Drawing.Color.White
        Me.BP_Check_Main_New_Price.Location = New System.Drawing.Point(261, 407)
        Me.BP_Check_Main_New_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Check_Main_New_Price.Name = "BP_Check_Main_New_Price"
        Me.BP_Check_Main_New_Price.Size = New System.Drawing.Size(55, 54)
        Me.BP_Check_Main_New_Price.TabIndex = 1927
        Me.BP_Check_Main_New_Price.UseVisualStyleBackColor = True
        '
        'BP_Check_Equivalent_New_Price
        '
        Me.BP_Check_Equivalent_New_Price.BackgroundImage = CType(resources.GetObject("BP_Check_Equivalent_New_Price.BackgroundImage"), System.Drawing.Image)
        Me.BP_Check_Equivalent_New_Price.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Check_Equivalent_New_Price.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.BP_Check_Equivalent_New_Price.FlatAppearance.BorderSize = 0
        Me.BP_Check_Equivalent_New_Price.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Check_Equivalent_New_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Check_Equivalent_New_Price.ForeColor = System.Drawing.Color.White
        Me.BP_Check_Equivalent_New_Price.Location = New System.Drawing.Point(261, 487)
        Me.BP_Check_Equivalent_New_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Check_Equivalent_New_Price.Name = "BP_Check_Equivalent_New_Price"
        Me.BP_Check_Equivalent_New_Price.Size = New System.Drawing.Size(55, 54)
        Me.BP_Check_Equivalent_New_Price.TabIndex = 1928
        Me.BP_Check_Equivalent_New_Price.UseVisualStyleBackColor = True
        '
        'T_Price_Equivalent
        '
        Me.T_Price_Equivalent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Price_Equivalent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Price_Equivalent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Price_Equivalent.ForeColor = System.Drawing.Color.Black
        Me.T_Price_Equivalent.Location = New System.Drawing.Point(300, 160)
        Me.T_Price_Equivalent.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Price_Equivalent.Name = "T_Price_Equivalent"
        Me.T_Price_Equivalent.Size = New System.Drawing.Size(347, 26)
        Me.T_Price_Equivalent.TabIndex = 1930
        '
        'L_Price_Before_Discount_Equivalent
        '
        Me.L_Price_Before_Discount_Equivalent.AutoSize = True
        Me.L_Price_Before_Discount_Equivalent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.L_Price_Before_Discount_Equivalent.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Price_Before_Discount_Equivalent.ForeColor = System.Drawing.Color.Black
        Me.L_Price_Before_Discount_Equivalent.Location = New System.Drawing.Point(296, 130)
        Me.L_Price_Before_Discount_Equivalent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Price_Before_Discount_Equivalent.Name = "L_Price_Before_Discount_Equivalent"
        Me.L_Price_Before_Discount_Equivalent.Size = New System.Drawing.Size(195, 20)
        Me.L_Price_Before_Discount_Equivalent.TabIndex = 1929
        Me.L_Price_Before_Discount_Equivalent.Text = "Price Before Discount"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Location = New System.Drawing.Point(-3, 46)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(23, 554)
        Me.Panel3.TabIndex = 1877
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gray
        Me.Panel4.Location = New System.Drawing.Point(-3, 553)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(928, 54)
        Me.Panel4.TabIndex = 1878
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(31, 218)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 20)
        Me.Label2.TabIndex = 1932
        Me.Label2.Text = "Unit Price"
        '
        'T_Unit_Price
        '
        Me.T_Unit_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Unit_Price.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Unit_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Unit_Price.ForeColor = System.Drawing.Color.Black
        Me.T_Unit_Price.Location = New System.Drawing.Point(31, 241)
        Me.T_Unit_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Unit_Price.Name = "T_Unit_Price"
        Me.T_Unit_Price.Size = New System.Drawing.Size(188, 26)
        Me.T_Unit_Price.TabIndex = 1
        Me.T_Unit_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Update_Unit_Price
        '
        Me.B_Update_Unit_Price.BackColor = System.Drawing.Color.Gray
        Me.B_Update_Unit_Price.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Update_Unit_Price.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Update_Unit_Price.FlatAppearance.BorderSize = 0
        Me.B_Update_Unit_Price.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Update_Unit_Price.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Update_Unit_Price.ForeColor = System.Drawing.Color.White
        Me.B_Update_Unit_Price.Location = New System.Drawing.Point(383, 241)
        Me.B_Update_Unit_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Update_Unit_Price.Name = "B_Update_Unit_Price"
        Me.B_Update_Unit_Price.Size = New System.Drawing.Size(208, 50)
        Me.B_Update_Unit_Price.TabIndex = 2
        Me.B_Update_Unit_Price.Text = "Update Unit Price"
        Me.B_Update_Unit_Price.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(713, 130)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 20)
        Me.Label3.TabIndex = 1933
        Me.Label3.Text = "QTY"
        '
        'T_Qty
        '
        Me.T_Qty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Qty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Qty.ForeColor = System.Drawing.Color.Black
        Me.T_Qty.Location = New System.Drawing.Point(717, 160)
        Me.T_Qty.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Qty.Name = "T_Qty"
        Me.T_Qty.Size = New System.Drawing.Size(97, 26)
        Me.T_Qty.TabIndex = 1934
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(711, 229)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 20)
        Me.Label5.TabIndex = 1936
        Me.Label5.Text = "Modified QTY"
        '
        'T_Modified_QTY
        '
        Me.T_Modified_QTY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Modified_QTY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Modified_QTY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Modified_QTY.ForeColor = System.Drawing.Color.Black
        Me.T_Modified_QTY.Location = New System.Drawing.Point(720, 258)
        Me.T_Modified_QTY.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Modified_QTY.Name = "T_Modified_QTY"
        Me.T_Modified_QTY.Size = New System.Drawing.Size(97, 26)
        Me.T_Modified_QTY.TabIndex = 1935
        Me.T_Modified_QTY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BP_ADD
        '
        Me.BP_ADD.BackgroundImage = CType(resources.GetObject("BP_ADD.BackgroundImage"), System.Drawing.Image)
        Me.BP_ADD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_ADD.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.BP_ADD.FlatAppearance.BorderSize = 0
        Me.BP_ADD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_ADD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_ADD.ForeColor = System.Drawing.Color.White
        Me.BP_ADD.Location = New System.Drawing.Point(835, 237)
        Me.BP_ADD.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_ADD.Name = "BP_ADD"
        Me.BP_ADD.Size = New System.Drawing.Size(49, 51)
        Me.BP_ADD.TabIndex = 1937
        Me.BP_ADD.UseVisualStyleBackColor = True
        '
        'BP_Deduct
        '
        Me.BP_Deduct.BackgroundImage = CType(resources.GetObject("BP_Deduct.BackgroundImage"), System.Drawing.Image)
        Me.BP_Deduct.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Deduct.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.BP_Deduct.FlatAppearance.BorderSize = 0
        Me.BP_Deduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Deduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Deduct.ForeColor = System.Drawing.Color.White
        Me.BP_Deduct.Location = New System.Drawing.Point(633, 233)
        Me.BP_Deduct.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Deduct.Name = "BP_Deduct"
        Me.BP_Deduct.Size = New System.Drawing.Size(74, 67)
        Me.BP_Deduct.TabIndex = 1938
        Me.BP_Deduct.UseVisualStyleBackColor = True
        '
        'Frm_Operation_Discount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(941, 593)
        Me.Controls.Add(Me.BP_Deduct)
        Me.Controls.Add(Me.BP_ADD)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Modified_QTY)
        Me.Controls.Add(Me.T_Qty)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.B_Update_Unit_Price)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Unit_Price)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.T_Price_Equivalent)
        Me.Controls.Add(Me.L_Price_Before_Discount_Equivalent)
        Me.Controls.Add(Me.BP_Check_Equivalent_New_Price)
        Me.Controls.Add(Me.BP_Check_Main_New_Price)
        Me.Controls.Add(Me.BP_Check_Item_Discount)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.T_Price_Main)
        Me.Controls.Add(Me.L_Price_Before_Discount_Main)
        Me.Controls.Add(Me.T_Barcode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.L_New_Price_Equivalent)
        Me.Controls.Add(Me.T_New_Price_Equivalent)
        Me.Controls.Add(Me.L_New_Price_Main)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.T_New_Price_Main)
        Me.Controls.Add(Me.B_Delete_Item)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.B_Set_Price)
        Me.Controls.Add(Me.T_Item_Discount)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Operation_Discount"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Discount"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents L_Main_Curr As Label
    Friend WithEvents L_New_Price_Equivalent As Label
    Friend WithEvents T_New_Price_Equivalent As TextBox
    Friend WithEvents L_New_Price_Main As Label
    Friend WithEvents T_New_Price_Main As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents T_Item_Discount As TextBox
    Friend WithEvents B_Set_Price As Button
    Friend WithEvents B_Delete_Item As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents T_Barcode As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents T_Description As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Price_Main As TextBox
    Friend WithEvents L_Price_Before_Discount_Main As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents BP_Check_Item_Discount As Button
    Friend WithEvents BP_Check_Main_New_Price As Button
    Friend WithEvents BP_Check_Equivalent_New_Price As Button
    Friend WithEvents T_Price_Equivalent As TextBox
    Friend WithEvents L_Price_Before_Discount_Equivalent As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents T_Unit_Price As TextBox
    Friend WithEvents B_Update_Unit_Price As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Qty As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents T_Modified_QTY As TextBox
    Friend WithEvents BP_ADD As Button
    Friend WithEvents BP_Deduct As Button
End Class
