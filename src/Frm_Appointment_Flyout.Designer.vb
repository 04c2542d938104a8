<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Appointment_Flyout
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.TLP = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.L_Client = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.L_Start_Date = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.L_End_Date = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.L_Room = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.L_CheckIn_Date = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.L_CheckOut_Date = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.L_Services = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.L_Client_Remarks = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.L_App_Remarks = New System.Windows.Forms.Label()
        Me.TLP.SuspendLayout()
        Me.SuspendLayout()
        '
        'TLP
        '
        Me.TLP.AutoSize = True
        Me.TLP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TLP.ColumnCount = 2
        Me.TLP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLP.Controls.Add(Me.Label1, 0, 0)
        Me.TLP.Controls.Add(Me.L_Client, 1, 0)
        Me.TLP.Controls.Add(Me.Label2, 0, 1)
        Me.TLP.Controls.Add(Me.L_Start_Date, 1, 1)
        Me.TLP.Controls.Add(Me.Label3, 0, 2)
        Me.TLP.Controls.Add(Me.L_End_Date, 1, 2)
        Me.TLP.Controls.Add(Me.Label4, 0, 3)
        Me.TLP.Controls.Add(Me.L_Room, 1, 3)
        Me.TLP.Controls.Add(Me.Label5, 0, 4)
        Me.TLP.Controls.Add(Me.L_CheckIn_Date, 1, 4)
        Me.TLP.Controls.Add(Me.Label6, 0, 5)
        Me.TLP.Controls.Add(Me.L_CheckOut_Date, 1, 5)
        Me.TLP.Controls.Add(Me.Label7, 0, 6)
        Me.TLP.Controls.Add(Me.L_Services, 1, 6)
        Me.TLP.Controls.Add(Me.Label8, 0, 7)
        Me.TLP.Controls.Add(Me.L_Client_Remarks, 1, 7)
        Me.TLP.Controls.Add(Me.Label9, 0, 8)
        Me.TLP.Controls.Add(Me.L_App_Remarks, 1, 8)
        Me.TLP.Location = New System.Drawing.Point(6, 6)
        Me.TLP.Name = "TLP"
        Me.TLP.RowCount = 9
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TLP.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TLP.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 2, 8, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Client:"
        '
        'L_Client
        '
        Me.L_Client.AutoSize = True
        Me.L_Client.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.L_Client.ForeColor = System.Drawing.Color.Black
        Me.L_Client.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.L_Client.MaximumSize = New System.Drawing.Size(320, 0)
        Me.L_Client.Name = "L_Client"
        Me.L_Client.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 2, 8, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "From:"
        '
        'L_Start_Date
        '
        Me.L_Start_Date.AutoSize = True
        Me.L_Start_Date.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.L_Start_Date.ForeColor = System.Drawing.Color.Black
        Me.L_Start_Date.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.L_Start_Date.MaximumSize = New System.Drawing.Size(320, 0)
        Me.L_Start_Date.Name = "L_Start_Date"
        Me.L_Start_Date.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 2, 8, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "To:"
        '
        'L_End_Date
        '
        Me.L_End_Date.AutoSize = True
        Me.L_End_Date.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.L_End_Date.ForeColor = System.Drawing.Color.Black
        Me.L_End_Date.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.L_End_Date.MaximumSize = New System.Drawing.Size(320, 0)
        Me.L_End_Date.Name = "L_End_Date"
        Me.L_End_Date.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 2, 8, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Room:"
        '
        'L_Room
        '
        Me.L_Room.AutoSize = True
        Me.L_Room.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.L_Room.ForeColor = System.Drawing.Color.Black
        Me.L_Room.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.L_Room.MaximumSize = New System.Drawing.Size(320, 0)
        Me.L_Room.Name = "L_Room"
        Me.L_Room.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 2, 8, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Check In:"
        '
        'L_CheckIn_Date
        '
        Me.L_CheckIn_Date.AutoSize = True
        Me.L_CheckIn_Date.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.L_CheckIn_Date.ForeColor = System.Drawing.Color.Black
        Me.L_CheckIn_Date.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.L_CheckIn_Date.MaximumSize = New System.Drawing.Size(320, 0)
        Me.L_CheckIn_Date.Name = "L_CheckIn_Date"
        Me.L_CheckIn_Date.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 2, 8, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Check Out:"
        '
        'L_CheckOut_Date
        '
        Me.L_CheckOut_Date.AutoSize = True
        Me.L_CheckOut_Date.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.L_CheckOut_Date.ForeColor = System.Drawing.Color.Black
        Me.L_CheckOut_Date.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.L_CheckOut_Date.MaximumSize = New System.Drawing.Size(320, 0)
        Me.L_CheckOut_Date.Name = "L_CheckOut_Date"
        Me.L_CheckOut_Date.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Margin = New System.Windows.Forms.Padding(3, 2, 8, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Services:"
        '
        'L_Services
        '
        Me.L_Services.AutoSize = True
        Me.L_Services.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.L_Services.ForeColor = System.Drawing.Color.Black
        Me.L_Services.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.L_Services.MaximumSize = New System.Drawing.Size(320, 0)
        Me.L_Services.Name = "L_Services"
        Me.L_Services.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 2, 8, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Client Remarks:"
        '
        'L_Client_Remarks
        '
        Me.L_Client_Remarks.AutoSize = True
        Me.L_Client_Remarks.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.L_Client_Remarks.ForeColor = System.Drawing.Color.Black
        Me.L_Client_Remarks.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.L_Client_Remarks.MaximumSize = New System.Drawing.Size(320, 0)
        Me.L_Client_Remarks.Name = "L_Client_Remarks"
        Me.L_Client_Remarks.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 2, 8, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Appt. Remarks:"
        '
        'L_App_Remarks
        '
        Me.L_App_Remarks.AutoSize = True
        Me.L_App_Remarks.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.L_App_Remarks.ForeColor = System.Drawing.Color.Black
        Me.L_App_Remarks.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.L_App_Remarks.MaximumSize = New System.Drawing.Size(320, 0)
        Me.L_App_Remarks.Name = "L_App_Remarks"
        Me.L_App_Remarks.TabIndex = 18
        Me.L_Client.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        '
        'Frm_Appointment_Flyout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Controls.Add(Me.TLP)
        Me.Name = "Frm_Appointment_Flyout"
        Me.Padding = New System.Windows.Forms.Padding(6)
        Me.TLP.ResumeLayout(False)
        Me.TLP.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TLP As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents L_Client As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents L_Start_Date As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents L_End_Date As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents L_Room As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents L_CheckIn_Date As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents L_CheckOut_Date As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents L_Services As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents L_Client_Remarks As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents L_App_Remarks As System.Windows.Forms.Label
End Class
