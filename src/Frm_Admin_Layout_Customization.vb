Imports System.Configuration
Imports System.Data.SqlClient

''' <summary>
''' Help > Admin Layout Customization: edits the screen themes of TJS_Layout_Config that Frm_Main
''' lists in its template combo (loadTemplatecombo) and applies (Load_TJS_Layout_Config). Each of the
''' four groups (Bts_CB buttons and check boxes, L_RB labels and option buttons, T text boxes and
''' lists, M the menu) has a font, bold and italic flags ("1"/"0"), a size and two colours kept as hex
''' without "#", as the hot fix 69 rows are.
''' </summary>
Public Class Frm_Admin_Layout_Customization
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Loading As Boolean

    ''' <summary>The style groups, as the column names begin.</summary>
    Private ReadOnly Groups As String() = {"Bts_CB", "L_RB", "T", "M"}

    Private Sub Frm_Admin_Layout_Customization_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        For Each g In Groups
            Dim cb As ComboBox = Font_Combo(g)
            cb.Items.Clear()
            For Each ff As FontFamily In FontFamily.Families
                cb.Items.Add(ff.Name)
            Next
        Next
        Load_Templates(Frm_Main.Layout_Template_ID)
    End Sub

    Private Function Font_Combo(g As String) As ComboBox
        Return CType(Controls("CB_" & g & "_Font"), ComboBox)
    End Function

    ''' <summary>Fills the template list (not deleted ones) and selects the template with this ID.</summary>
    Sub Load_Templates(ByVal Select_ID As String)
        sql = "Select Template_Name,ID FROM  TJS_Layout_Config where delete_Flag='0' order by id asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        Loading = True
        CB_Template.DataSource = dt
        CB_Template.DisplayMember = "Template_Name"
        CB_Template.ValueMember = "ID"
        CB_Template.SelectedIndex = -1
        Loading = False
        For i = 0 To dt.Rows.Count - 1
            If dt.Rows(i)("ID").ToString = (Select_ID & "").Trim Then CB_Template.SelectedIndex = i
        Next
        If CB_Template.SelectedIndex = -1 And dt.Rows.Count > 0 Then CB_Template.SelectedIndex = 0
    End Sub

    Private Sub CB_Template_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Template.SelectedIndexChanged
        If Loading Or CB_Template.SelectedIndex = -1 Then Exit Sub
        Load_Template(CB_Template.SelectedValue.ToString)
    End Sub

    ''' <summary>Shows the stored values of one template in the controls.</summary>
    Sub Load_Template(ByVal ID As String)
        sql = "Select * FROM TJS_Layout_Config Where ID =@ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@ID", ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = dt.Rows(0)
        T_Template_Name.Text = r("Template_Name").ToString.Trim
        For Each g In Groups
            Font_Combo(g).Text = r(g & "_Font").ToString.Trim
            Dim size As Decimal
            Dim n As NumericUpDown = CType(Controls("N_" & g & "_Font_Size"), NumericUpDown)
            If Decimal.TryParse(r(g & "_Font_Size").ToString.Trim, size) Then n.Value = Math.Min(n.Maximum, Math.Max(n.Minimum, size))
            CType(Controls("CB_" & g & "_Bold"), CheckBox).Checked = (r(g & "_Bold").ToString.Trim = "1")
            CType(Controls("CB_" & g & "_Italic"), CheckBox).Checked = (r(g & "_Italic").ToString.Trim = "1")
            Show_Color(CType(Controls("BP_" & g & "_ForeColor"), Button), r(g & "_ForeColor").ToString.Trim)
            Show_Color(CType(Controls("BP_" & g & "_BackColor"), Button), r(g & "_BackColor").ToString.Trim)
        Next
        Show_Color(BP_Frm_BackColor, r("Frm_BackColor").ToString.Trim)
    End Sub

    ''' <summary>A colour button shows its colour as its own background; the stored hex is its Tag.</summary>
    Private Sub Show_Color(ByVal B As Button, ByVal Hex_Color As String)
        B.Tag = Hex_Color
        Try
            B.BackColor = Color.FromArgb(255, ColorTranslator.FromHtml("#" & Hex_Color))
        Catch
            B.BackColor = Color.White
        End Try
        B.Text = Hex_Color
    End Sub

    Private Sub Pick_Color(ByVal B As Button, ByVal Fore As Boolean)
        Dim current As Color = ColorTranslator.FromHtml("#" & If(B.Tag, "ffffff").ToString)
        Dim chosen As Color
        If Fore Then
            chosen = ControlCustomizer.ChooseFontColor(current)
        Else
            Dim c As Color? = ControlCustomizer.ChooseBackgroundColor(current)
            chosen = If(c.HasValue, c.Value, current)
        End If
        Show_Color(B, chosen.ToArgb().ToString("x8"))
    End Sub

    Private Sub ForeColor_Click(sender As Object, e As EventArgs) Handles BP_Bts_CB_ForeColor.Click, BP_L_RB_ForeColor.Click, BP_T_ForeColor.Click, BP_M_ForeColor.Click
        Pick_Color(CType(sender, Button), True)
    End Sub

    Private Sub BackColor_Click(sender As Object, e As EventArgs) Handles BP_Bts_CB_BackColor.Click, BP_L_RB_BackColor.Click, BP_T_BackColor.Click, BP_M_BackColor.Click, BP_Frm_BackColor.Click
        Pick_Color(CType(sender, Button), False)
    End Sub

    ''' <summary>The style columns with their values from the controls, as command parameters.</summary>
    Private Sub Add_Style_Parameters(ByVal c As SqlCommand)
        For Each g In Groups
            c.Parameters.AddWithValue("@" & g & "_Font", Font_Combo(g).Text)
            c.Parameters.AddWithValue("@" & g & "_Bold", If(CType(Controls("CB_" & g & "_Bold"), CheckBox).Checked, "1", "0"))
            c.Parameters.AddWithValue("@" & g & "_Italic", If(CType(Controls("CB_" & g & "_Italic"), CheckBox).Checked, "1", "0"))
            c.Parameters.AddWithValue("@" & g & "_Font_Size", CType(Controls("N_" & g & "_Font_Size"), NumericUpDown).Value.ToString("0"))
            c.Parameters.AddWithValue("@" & g & "_ForeColor", If(Controls("BP_" & g & "_ForeColor").Tag, "000000").ToString)
            c.Parameters.AddWithValue("@" & g & "_BackColor", If(Controls("BP_" & g & "_BackColor").Tag, "fffff8f8").ToString)
        Next
        c.Parameters.AddWithValue("@Frm_BackColor", If(BP_Frm_BackColor.Tag, "fffff8f8").ToString)
    End Sub

    Private Function Style_Columns() As String()
        Dim cols As New List(Of String)
        For Each g In Groups
            For Each part In {"_Font", "_Bold", "_Italic", "_Font_Size", "_ForeColor", "_BackColor"}
                cols.Add(g & part)
            Next
        Next
        cols.Add("Frm_BackColor")
        Return cols.ToArray
    End Function

    Private Function Fonts_Chosen() As Boolean
        For Each g In Groups
            If Font_Combo(g).Text = "" Then Return False
        Next
        Return True
    End Function

    ''' <summary>Saves the shown values over the selected template.</summary>
    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        If CB_Template.SelectedIndex = -1 Then
            Cls_Other_Functions.LocalizedMsgBox("Select a Template first")
            Exit Sub
        End If
        If T_Template_Name.Text.Trim = "" Or Not Fonts_Chosen() Then
            Cls_Other_Functions.LocalizedMsgBox("Template Name and Fonts are mandatory")
            Exit Sub
        End If
        Dim ID As String = CB_Template.SelectedValue.ToString
        sql = "Update TJS_Layout_Config set Template_Name=@Template_Name,Last_Modified=@Last_Modified,Modified_By=@Modified_By," &
            String.Join(",", Style_Columns.Select(Function(c) c & "=@" & c)) & " where ID=@ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Template_Name", T_Template_Name.Text.Trim)
        cmd.Parameters.AddWithValue("@Last_Modified", Now)
        cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        Add_Style_Parameters(cmd)
        cmd.Parameters.AddWithValue("@ID", ID)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Cls_Other_Functions.LocalizedMsgBox("Template Successfully Saved")
        Load_Templates(ID)
        Refresh_Main()
    End Sub

    ''' <summary>Saves the shown values as a new template under the name typed.</summary>
    Private Sub B_Save_New_Click(sender As Object, e As EventArgs) Handles B_Save_New.Click
        If T_Template_Name.Text.Trim = "" Or Not Fonts_Chosen() Then
            Cls_Other_Functions.LocalizedMsgBox("Template Name and Fonts are mandatory")
            Exit Sub
        End If
        Dim cols = Style_Columns()
        sql = "Insert into TJS_Layout_Config (Template_Name,Entry_Date,Last_Modified,Created_By,Modified_By,Counter,Delete_Flag," & String.Join(",", cols) &
            ") values (@Template_Name,@Entry_Date,@Entry_Date,@Created_By,@Created_By,@Counter,'0'," & String.Join(",", cols.Select(Function(c) "@" & c)) & ");" &
            " Select SCOPE_IDENTITY()"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Template_Name", T_Template_Name.Text.Trim)
        cmd.Parameters.AddWithValue("@Entry_Date", Now)
        cmd.Parameters.AddWithValue("@Created_By", Frm_Login.T_USER.Text.ToUpper)
        cmd.Parameters.AddWithValue("@Counter", If(ConfigurationManager.AppSettings.Get("Counter"), ""))
        Add_Style_Parameters(cmd)
        con.Open()
        Dim New_ID As String = cmd.ExecuteScalar().ToString
        con.Close()
        Cls_Other_Functions.LocalizedMsgBox("Template Successfully Saved")
        Load_Templates(New_ID)
        Refresh_Main()
    End Sub

    ''' <summary>Soft delete, as the table's Delete_Flag, Delete_Date and Delete_User columns keep it.</summary>
    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        If CB_Template.SelectedIndex = -1 Then Exit Sub
        Dim result = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "Confirm Delete !")
        If result <> MsgBoxResult.Yes Then Exit Sub
        sql = "Update TJS_Layout_Config set Delete_Flag='1',Delete_Date=@Delete_Date,Delete_User=@Delete_User where ID=@ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Delete_Date", Now)
        cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
        cmd.Parameters.AddWithValue("@ID", CB_Template.SelectedValue.ToString)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Load_Templates(Frm_Main.Layout_Template_ID)
        Refresh_Main()
    End Sub

    ''' <summary>
    ''' Frm_Main's template list and its applied theme are read again; its own template stays the one
    ''' it had.
    ''' </summary>
    Private Sub Refresh_Main()
        If Not Application.OpenForms.OfType(Of Frm_Main).Any Then Exit Sub
        Dim ID As String = Frm_Main.Layout_Template_ID
        Frm_Main.loadTemplatecombo()
        Frm_Main.Layout_Template_ID = ID
        Frm_Main.Load_TJS_Layout_Config()
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class
