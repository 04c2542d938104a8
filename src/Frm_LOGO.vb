' Splash form that shows a logo and a progress bar, then acts once when Timer1 ticks. When
' Skip_Flag is "0" it reads the Auto_Restart rows not yet marked restarted. If any exist, it
' copies the first row's user name and password into Frm_Login, marks that row restarted with the
' current time, shows the login form and calls its OK handler. If none exist, it only shows the
' login form. UpdatePBar draws a centred percentage over ProgressBar1.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports System.ServiceProcess
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_LOGO
    Inherits System.Windows.Forms.Form

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim pB As Integer
    Dim service As ServiceController

    Public Server_NAME As String
    Public Instance_Name As String
    ''' <summary>
    ''' Only the value "0" makes Timer1_Tick check Auto_Restart and show Frm_Login; any other value,
    ''' including Nothing, skips both.
    ''' </summary>
    Public Skip_Flag As String
    Public sql_Statement As String

    Dim License_Before_Decryption As String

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_LOGO))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DG_TEMP = New System.Windows.Forms.DataGridView()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(1, 2)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(510, 158)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'DG_TEMP
        '
        Me.DG_TEMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_TEMP.Location = New System.Drawing.Point(312, 87)
        Me.DG_TEMP.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_TEMP.Name = "DG_TEMP"
        Me.DG_TEMP.RowHeadersWidth = 51
        Me.DG_TEMP.Size = New System.Drawing.Size(52, 65)
        Me.DG_TEMP.TabIndex = 143
        Me.DG_TEMP.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 15
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.ProgressBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(1, 159)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(510, 26)
        Me.ProgressBar1.TabIndex = 144
        '
        'Frm_LOGO
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(513, 186)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.DG_TEMP)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_LOGO"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents DG_TEMP As DataGridView
    Friend WithEvents Timer2 As Timer
    Friend WithEvents ProgressBar1 As ProgressBar

    '*********************************************************************
    Public Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Skip_Flag = "0" Then
            'Auto Restart
            sql = "Select User_Name,Password,ID from Auto_Restart where Restarted='0' "
            ' con is used as it is here, so it must be assigned before Timer1 first ticks.
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim DT_T1 As New DataTable
            con.Open()
            Try
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(DT_T1)
            Finally
                con.Close()
            End Try
            ' Only the first unrestarted row is used; other matching rows keep Restarted='0'.
            If DT_T1.Rows.Count > 0 Then
                My.Forms.Frm_Login.T_USER.Text = DT_T1.Rows(0).ItemArray(0).ToString
                My.Forms.Frm_Login.t_password.Text = DT_T1.Rows(0).ItemArray(1).ToString
                sql = "Update Auto_Restart set Restarted='1',Restart_Date=@Restart_Date where id =@ID "
                cmd = New SqlCommand(sql, con)
                ' Restart_Date is sent as text from CStr(Now), so its format follows the current
                ' culture.
                cmd.Parameters.AddWithValue("@Restart_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@ID", DT_T1.Rows(0).ItemArray(2).ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' The login form is shown first, then its OK handler is called directly with
                ' Nothing arguments, as if OK were clicked.
                My.Forms.Frm_Login.Show()
                My.Forms.Frm_Login.B_OK_Click(Nothing, Nothing)
            Else
                My.Forms.Frm_Login.Show()
            End If
        End If
        ' Disabling here turns the 3000 ms timer into a one-shot, whichever branch ran.
        Timer1.Enabled = False


    End Sub

    ''' <summary>
    ''' Value 45 of Maximum 200 gives 22.5, which CInt rounds to the even 22, so the text is "22%".
    ''' </summary>
    Private Sub UpdatePBar()
        ' This function updates the text that gets displayed in the ProgressBar.


        ' Calculate the percent of the progress made so far as a string.
        Dim PercentProgress As String = _
            CInt(ProgressBar1.Value / ProgressBar1.Maximum * 100).ToString() & "%"

        ' Graphics object for measuring the size of the string.
        Dim ProgressBarGraphics As Graphics = ProgressBar1.CreateGraphics()
        Dim stringSize As SizeF = ProgressBarGraphics.MeasureString( _
            PercentProgress, _
            ProgressBar1.Font, _
            ProgressBar1.Width)

        ' Calculate the X and Y coordinates to draw the string into the ProgressBar.
        Dim xCoord As Single = (ProgressBar1.Width / 2) - (stringSize.Width / 2)
        ' With the bar 26 high and text measured 13 high, yCoord is 13 - 6.5 = 6.5, which centres
        ' the text vertically.
        Dim yCoord As Single = (ProgressBar1.Height / 2) - (stringSize.Height / 2)

        ' Display the text in the ProgressBar control.
        ProgressBarGraphics.DrawString(PercentProgress, _
            ProgressBar1.Font, _
            Brushes.Black, _
            xCoord, _
            yCoord)
        ' Text drawn through CreateGraphics is not part of the control's own painting, so a
        ' repaint of ProgressBar1 can erase it.
        ProgressBarGraphics.Dispose()


    End Sub
End Class
