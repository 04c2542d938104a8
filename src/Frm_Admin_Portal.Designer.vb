<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Admin_Portal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Admin_Portal))
        Me.CB_Dynamic_Print_out = New System.Windows.Forms.CheckBox()
        Me.B_Update_Dynamic_Print_Layout = New System.Windows.Forms.Button()
        Me.CB_DEFAULT_Sales_Source = New System.Windows.Forms.ComboBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TG_Extra_Therapist = New DevExpress.XtraEditors.ToggleSwitch()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TG_Disable_Appointment_Service_List = New DevExpress.XtraEditors.ToggleSwitch()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.B_Service_Print_Count = New System.Windows.Forms.Button()
        Me.T_Service_Print_Count = New System.Windows.Forms.TextBox()
        Me.T_Invoice_Print_Count = New System.Windows.Forms.TextBox()
        Me.B_Invoice_Print_Count = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.TG_Extra_Therapist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TG_Disable_Appointment_Service_List.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CB_Dynamic_Print_out
        '
        Me.CB_Dynamic_Print_out.AutoSize = True
        Me.CB_Dynamic_Print_out.BackColor = System.Drawing.Color.Gray
        Me.CB_Dynamic_Print_out.ForeColor = System.Drawing.Color.White
        Me.CB_Dynamic_Print_out.Location = New System.Drawing.Point(28, 27)
        Me.CB_Dynamic_Print_out.Name = "CB_Dynamic_Print_out"
        Me.CB_Dynamic_Print_out.Size = New System.Drawing.Size(191, 21)
        Me.CB_Dynamic_Print_out.TabIndex = 18777
        Me.CB_Dynamic_Print_out.Text = "Dynamic Print Out Layout"
        Me.CB_Dynamic_Print_out.UseVisualStyleBackColor = True
        '
        'B_Update_Dynamic_Print_Layout
        '
        Me.B_Update_Dynamic_Print_Layout.BackColor = System.Drawing.Color.Gray
        Me.B_Update_Dynamic_Print_Layout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Update_Dynamic_Print_Layout.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Update_Dynamic_Print_Layout.FlatAppearance.BorderSize = 0
        Me.B_Update_Dynamic_Print_Layout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Update_Dynamic_Print_Layout.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Update_Dynamic_Print_Layout.ForeColor = System.Drawing.Color.White
        Me.B_Update_Dynamic_Print_Layout.Location = New System.Drawing.Point(268, 18)
        Me.B_Update_Dynamic_Print_Layout.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Update_Dynamic_Print_Layout.Name = "B_Update_Dynamic_Print_Layout"
        Me.B_Update_Dynamic_Print_Layout.Size = New System.Drawing.Size(186, 35)
        Me.B_Update_Dynamic_Print_Layout.TabIndex = 18778
        Me.B_Update_Dynamic_Print_Layout.Text = "Update"
        Me.B_Update_Dynamic_Print_Layout.UseVisualStyleBackColor = False
        '
        'CB_DEFAULT_Sales_Source
        '
        Me.CB_DEFAULT_Sales_Source.BackColor = System.Drawing.Color.White
        Me.CB_DEFAULT_Sales_Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_DEFAULT_Sales_Source.ForeColor = System.Drawing.Color.Black
        Me.CB_DEFAULT_Sales_Source.FormattingEnabled = True
        Me.CB_DEFAULT_Sales_Source.Items.AddRange(New Object() {"Days Before Expiry Date", "Days After Entry Date"})
        Me.CB_DEFAULT_Sales_Source.Location = New System.Drawing.Point(16, 73)
        Me.CB_DEFAULT_Sales_Source.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.CB_DEFAULT_Sales_Source.Name = "CB_DEFAULT_Sales_Source"
        Me.CB_DEFAULT_Sales_Source.Size = New System.Drawing.Size(223, 28)
        Me.CB_DEFAULT_Sales_Source.TabIndex = 18780
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(268, 61)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(186, 48)
        Me.Button5.TabIndex = 18779
        Me.Button5.Text = "Default Sales Source"
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button5.UseCompatibleTextRendering = True
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TG_Extra_Therapist
        '
        Me.TG_Extra_Therapist.Location = New System.Drawing.Point(390, 165)
        Me.TG_Extra_Therapist.Margin = New System.Windows.Forms.Padding(5)
        Me.TG_Extra_Therapist.Name = "TG_Extra_Therapist"
        Me.TG_Extra_Therapist.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TG_Extra_Therapist.Properties.OffText = "Off"
        Me.TG_Extra_Therapist.Properties.OnText = "On"
        Me.TG_Extra_Therapist.Size = New System.Drawing.Size(174, 24)
        Me.TG_Extra_Therapist.TabIndex = 18781
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(13, 139)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(157, 17)
        Me.Label7.TabIndex = 18782
        Me.Label7.Text = "Extra Therapist Feature"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(13, 169)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(215, 17)
        Me.Label1.TabIndex = 18784
        Me.Label1.Text = "Disable Appointment Service List"
        '
        'TG_Disable_Appointment_Service_List
        '
        Me.TG_Disable_Appointment_Service_List.Location = New System.Drawing.Point(394, 206)
        Me.TG_Disable_Appointment_Service_List.Margin = New System.Windows.Forms.Padding(5)
        Me.TG_Disable_Appointment_Service_List.Name = "TG_Disable_Appointment_Service_List"
        Me.TG_Disable_Appointment_Service_List.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TG_Disable_Appointment_Service_List.Properties.OffText = "Off"
        Me.TG_Disable_Appointment_Service_List.Properties.OnText = "On"
        Me.TG_Disable_Appointment_Service_List.Size = New System.Drawing.Size(174, 24)
        Me.TG_Disable_Appointment_Service_List.TabIndex = 18783
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(14, 205)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 17)
        Me.Label2.TabIndex = 18786
        Me.Label2.Text = "Services Print Count"
        '
        'B_Service_Print_Count
        '
        Me.B_Service_Print_Count.BackColor = System.Drawing.Color.Gray
        Me.B_Service_Print_Count.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Service_Print_Count.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Service_Print_Count.FlatAppearance.BorderSize = 0
        Me.B_Service_Print_Count.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Service_Print_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Service_Print_Count.ForeColor = System.Drawing.Color.White
        Me.B_Service_Print_Count.Location = New System.Drawing.Point(451, 195)
        Me.B_Service_Print_Count.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Service_Print_Count.Name = "B_Service_Print_Count"
        Me.B_Service_Print_Count.Size = New System.Drawing.Size(101, 35)
        Me.B_Service_Print_Count.TabIndex = 18787
        Me.B_Service_Print_Count.Text = "Update"
        Me.B_Service_Print_Count.UseVisualStyleBackColor = False
        '
        'T_Service_Print_Count
        '
        Me.T_Service_Print_Count.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Service_Print_Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Service_Print_Count.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.T_Service_Print_Count.ForeColor = System.Drawing.Color.Black
        Me.T_Service_Print_Count.Location = New System.Drawing.Point(317, 197)
        Me.T_Service_Print_Count.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Service_Print_Count.Name = "T_Service_Print_Count"
        Me.T_Service_Print_Count.Size = New System.Drawing.Size(99, 25)
        Me.T_Service_Print_Count.TabIndex = 18788
        Me.T_Service_Print_Count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Invoice_Print_Count
        '
        Me.T_Invoice_Print_Count.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Invoice_Print_Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Invoice_Print_Count.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.T_Invoice_Print_Count.ForeColor = System.Drawing.Color.Black
        Me.T_Invoice_Print_Count.Location = New System.Drawing.Point(317, 240)
        Me.T_Invoice_Print_Count.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Invoice_Print_Count.Name = "T_Invoice_Print_Count"
        Me.T_Invoice_Print_Count.Size = New System.Drawing.Size(99, 25)
        Me.T_Invoice_Print_Count.TabIndex = 18791
        Me.T_Invoice_Print_Count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Invoice_Print_Count
        '
        Me.B_Invoice_Print_Count.BackColor = System.Drawing.Color.Gray
        Me.B_Invoice_Print_Count.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Invoice_Print_Count.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Invoice_Print_Count.FlatAppearance.BorderSize = 0
        Me.B_Invoice_Print_Count.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Invoice_Print_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Invoice_Print_Count.ForeColor = System.Drawing.Color.White
        Me.B_Invoice_Print_Count.Location = New System.Drawing.Point(451, 238)
        Me.B_Invoice_Print_Count.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Invoice_Print_Count.Name = "B_Invoice_Print_Count"
        Me.B_Invoice_Print_Count.Size = New System.Drawing.Size(101, 35)
        Me.B_Invoice_Print_Count.TabIndex = 18790
        Me.B_Invoice_Print_Count.Text = "Update"
        Me.B_Invoice_Print_Count.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(14, 248)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 17)
        Me.Label3.TabIndex = 18789
        Me.Label3.Text = "Invoice Print Count"
        '
        'Frm_Admin_Portal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1093, 630)
        Me.Controls.Add(Me.T_Invoice_Print_Count)
        Me.Controls.Add(Me.B_Invoice_Print_Count)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Service_Print_Count)
        Me.Controls.Add(Me.B_Service_Print_Count)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TG_Disable_Appointment_Service_List)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TG_Extra_Therapist)
        Me.Controls.Add(Me.CB_DEFAULT_Sales_Source)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.B_Update_Dynamic_Print_Layout)
        Me.Controls.Add(Me.CB_Dynamic_Print_out)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frm_Admin_Portal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Admin Portal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TG_Extra_Therapist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TG_Disable_Appointment_Service_List.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CB_Dynamic_Print_out As CheckBox
    Friend WithEvents B_Update_Dynamic_Print_Layout As Button
    Friend WithEvents CB_DEFAULT_Sales_Source As ComboBox
    Friend WithEvents Button5 As Button
    Friend WithEvents TG_Extra_Therapist As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents Label7 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TG_Disable_Appointment_Service_List As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents Label2 As Label
    Friend WithEvents B_Service_Print_Count As Button
    Friend WithEvents T_Service_Print_Count As TextBox
    Friend WithEvents T_Invoice_Print_Count As TextBox
    Friend WithEvents B_Invoice_Print_Count As Button
    Friend WithEvents Label3 As Label
End Class
