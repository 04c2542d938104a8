<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Setup_Service_Details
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Price = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Cost_Price = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Duration = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Category = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Image_Location = New System.Windows.Forms.TextBox()
        Me.CB_Discount = New System.Windows.Forms.CheckBox()
        Me.CB_Bundle = New System.Windows.Forms.CheckBox()
        Me.CB_Image = New System.Windows.Forms.CheckBox()
        Me.B_Fore_Color = New System.Windows.Forms.Button()
        Me.B_Back_Color = New System.Windows.Forms.Button()
        Me.B_Browse = New System.Windows.Forms.Button()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.B_Delete = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.L_Preview = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Description"
        '
        'T_Description
        '
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description.Location = New System.Drawing.Point(141, 20)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(300, 22)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Price"
        '
        'T_Price
        '
        Me.T_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Price.Location = New System.Drawing.Point(141, 54)
        Me.T_Price.Name = "T_Price"
        Me.T_Price.Size = New System.Drawing.Size(300, 22)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Cost Price"
        '
        'T_Cost_Price
        '
        Me.T_Cost_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Cost_Price.Location = New System.Drawing.Point(141, 88)
        Me.T_Cost_Price.Name = "T_Cost_Price"
        Me.T_Cost_Price.Size = New System.Drawing.Size(300, 22)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Duration (min)"
        '
        'T_Duration
        '
        Me.T_Duration.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Duration.Location = New System.Drawing.Point(141, 122)
        Me.T_Duration.Name = "T_Duration"
        Me.T_Duration.Size = New System.Drawing.Size(300, 22)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Category"
        '
        'T_Category
        '
        Me.T_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Category.Location = New System.Drawing.Point(141, 156)
        Me.T_Category.Name = "T_Category"
        Me.T_Category.Size = New System.Drawing.Size(300, 22)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Image"
        '
        'T_Image_Location
        '
        Me.T_Image_Location.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Image_Location.Location = New System.Drawing.Point(141, 190)
        Me.T_Image_Location.Name = "T_Image_Location"
        Me.T_Image_Location.Size = New System.Drawing.Size(300, 22)
        '
        'CB_Discount
        '
        Me.CB_Discount.AutoSize = True
        Me.CB_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Discount.Location = New System.Drawing.Point(141, 224)
        Me.CB_Discount.Name = "CB_Discount"
        Me.CB_Discount.Text = "Discount Allowed"
        '
        'CB_Bundle
        '
        Me.CB_Bundle.AutoSize = True
        Me.CB_Bundle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Bundle.Location = New System.Drawing.Point(281, 224)
        Me.CB_Bundle.Name = "CB_Bundle"
        Me.CB_Bundle.Text = "Bundle"
        '
        'CB_Image
        '
        Me.CB_Image.AutoSize = True
        Me.CB_Image.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Image.Location = New System.Drawing.Point(421, 224)
        Me.CB_Image.Name = "CB_Image"
        Me.CB_Image.Text = "Show Image"
        '
        'B_Fore_Color
        '
        Me.B_Fore_Color.BackColor = System.Drawing.Color.Gray
        Me.B_Fore_Color.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Fore_Color.FlatAppearance.BorderSize = 0
        Me.B_Fore_Color.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Fore_Color.ForeColor = System.Drawing.Color.White
        Me.B_Fore_Color.Location = New System.Drawing.Point(460, 20)
        Me.B_Fore_Color.Name = "B_Fore_Color"
        Me.B_Fore_Color.Size = New System.Drawing.Size(114, 26)
        Me.B_Fore_Color.Text = "Text Color"
        Me.B_Fore_Color.UseVisualStyleBackColor = False
        '
        'B_Back_Color
        '
        Me.B_Back_Color.BackColor = System.Drawing.Color.Gray
        Me.B_Back_Color.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Back_Color.FlatAppearance.BorderSize = 0
        Me.B_Back_Color.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Back_Color.ForeColor = System.Drawing.Color.White
        Me.B_Back_Color.Location = New System.Drawing.Point(460, 54)
        Me.B_Back_Color.Name = "B_Back_Color"
        Me.B_Back_Color.Size = New System.Drawing.Size(114, 26)
        Me.B_Back_Color.Text = "Back Color"
        Me.B_Back_Color.UseVisualStyleBackColor = False
        '
        'B_Browse
        '
        Me.B_Browse.BackColor = System.Drawing.Color.Gray
        Me.B_Browse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Browse.FlatAppearance.BorderSize = 0
        Me.B_Browse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Browse.ForeColor = System.Drawing.Color.White
        Me.B_Browse.Location = New System.Drawing.Point(460, 190)
        Me.B_Browse.Name = "B_Browse"
        Me.B_Browse.Size = New System.Drawing.Size(114, 26)
        Me.B_Browse.Text = "Browse"
        Me.B_Browse.UseVisualStyleBackColor = False
        '
        'B_Save
        '
        Me.B_Save.BackColor = System.Drawing.Color.Gray
        Me.B_Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save.FlatAppearance.BorderSize = 0
        Me.B_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save.ForeColor = System.Drawing.Color.White
        Me.B_Save.Location = New System.Drawing.Point(40, 330)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(114, 42)
        Me.B_Save.Text = "Save"
        Me.B_Save.UseVisualStyleBackColor = False
        '
        'B_Delete
        '
        Me.B_Delete.BackColor = System.Drawing.Color.Gray
        Me.B_Delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Delete.FlatAppearance.BorderSize = 0
        Me.B_Delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Delete.ForeColor = System.Drawing.Color.White
        Me.B_Delete.Location = New System.Drawing.Point(170, 330)
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(114, 42)
        Me.B_Delete.Text = "Delete"
        Me.B_Delete.UseVisualStyleBackColor = False
        Me.B_Delete.Visible = False
        '
        'B_Close
        '
        Me.B_Close.BackColor = System.Drawing.Color.Gray
        Me.B_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Close.FlatAppearance.BorderSize = 0
        Me.B_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Close.ForeColor = System.Drawing.Color.White
        Me.B_Close.Location = New System.Drawing.Point(300, 330)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(114, 42)
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = False
        '
        'L_Preview
        '
        Me.L_Preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Preview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Preview.Location = New System.Drawing.Point(590, 20)
        Me.L_Preview.Name = "L_Preview"
        Me.L_Preview.Size = New System.Drawing.Size(150, 60)
        Me.L_Preview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frm_Setup_Service_Details
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(760, 390)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Price)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Cost_Price)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Duration)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Category)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Image_Location)
        Me.Controls.Add(Me.CB_Discount)
        Me.Controls.Add(Me.CB_Bundle)
        Me.Controls.Add(Me.CB_Image)
        Me.Controls.Add(Me.B_Fore_Color)
        Me.Controls.Add(Me.B_Back_Color)
        Me.Controls.Add(Me.B_Browse)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.B_Delete)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.L_Preview)
        Me.Name = "Frm_Setup_Service_Details"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Service Details"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents T_Description As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents T_Price As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Cost_Price As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Duration As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents T_Category As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents T_Image_Location As TextBox
    Friend WithEvents CB_Discount As CheckBox
    Friend WithEvents CB_Bundle As CheckBox
    Friend WithEvents CB_Image As CheckBox
    Friend WithEvents B_Fore_Color As Button
    Friend WithEvents B_Back_Color As Button
    Friend WithEvents B_Browse As Button
    Friend WithEvents B_Save As Button
    Friend WithEvents B_Delete As Button
    Friend WithEvents B_Close As Button
    Friend WithEvents L_Preview As Label
End Class
