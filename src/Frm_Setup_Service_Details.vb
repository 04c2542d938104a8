Imports System.Data.SqlClient
Imports System.Configuration

''' <summary>
''' Editor for one service (Setup_Description) opened from a tile of the service management grid
''' (Frm_Setup_Services). Service_ID is the id stored in the tile; an empty or 0 id means a free tile,
''' and saving then adds the service and places it in that tile (da_fast_sales row/type/column of
''' Frm_Setup_Services). Colours are kept as "A,R,G,B" text, which fn_Get_Color reads back.
''' </summary>
Public Class Frm_Setup_Service_Details
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Dim _Service_ID As String

    ''' <summary>
    ''' The id in the double-clicked tile. Set again while the window is open (another tile was
    ''' double-clicked), it shows that tile's service at once.
    ''' </summary>
    Public Property Service_ID As String
        Get
            Return _Service_ID
        End Get
        Set(value As String)
            _Service_ID = value
            If con IsNot Nothing Then Load_Service()
        End Set
    End Property

    Dim Fore As String = "255,0,0,0"
    Dim Back As String = "255,255,255,255"

    Private Sub Frm_Setup_Service_Details_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Load_Service()
    End Sub

    ''' <summary>True when the tile holds a service (an id other than empty or 0).</summary>
    Private Function Is_Existing() As Boolean
        Return IsNumeric(Service_ID) AndAlso CDec(Service_ID) <> 0
    End Function

    Sub Load_Service()
        T_Description.Clear() : T_Price.Clear() : T_Cost_Price.Clear() : T_Duration.Clear()
        T_Category.Clear() : T_Image_Location.Clear()
        CB_Bundle.Checked = False : CB_Image.Checked = False
        Fore = "255,0,0,0" : Back = "255,255,255,255"
        If Not Is_Existing() Then
            B_Delete.Visible = False
            CB_Discount.Checked = True
            Show_Colors()
            Return
        End If
        sql = " select Description,Price,Cost_Price,Duration,Category,Discount_Flag,Bundle,Image_Flag,Image_Location,fore_Color,Back_color FROM Setup_Description where id=@ID "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@ID", CDec(Service_ID))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        If dt.Rows.Count = 0 Then
            _Service_ID = ""
            Show_Colors()
            Return
        End If
        Dim r As DataRow = dt.Rows(0)
        T_Description.Text = r("Description").ToString.Trim
        T_Price.Text = r("Price").ToString.Trim
        T_Cost_Price.Text = r("Cost_Price").ToString.Trim
        T_Duration.Text = r("Duration").ToString.Trim
        T_Category.Text = r("Category").ToString.Trim
        CB_Discount.Checked = (r("Discount_Flag").ToString.Trim = "1")
        CB_Bundle.Checked = (r("Bundle").ToString.Trim = "1")
        CB_Image.Checked = (r("Image_Flag").ToString.Trim = "1")
        T_Image_Location.Text = r("Image_Location").ToString.Trim
        If r("fore_Color").ToString.Trim <> "" Then Fore = r("fore_Color").ToString.Trim
        If r("Back_color").ToString.Trim <> "" Then Back = r("Back_color").ToString.Trim
        B_Delete.Visible = True
        Show_Colors()
    End Sub

    Sub Show_Colors()
        Try
            L_Preview.ForeColor = fn_Get_Color.Get_Color(Fore)
            L_Preview.BackColor = fn_Get_Color.Get_Color(Back)
        Catch
        End Try
        L_Preview.Text = T_Description.Text
    End Sub

    Private Function Color_Text(c As Color) As String
        Return c.A & "," & c.R & "," & c.G & "," & c.B
    End Function

    Private Sub B_Fore_Color_Click(sender As Object, e As EventArgs) Handles B_Fore_Color.Click
        Using dlg As New ColorDialog
            If dlg.ShowDialog() = DialogResult.OK Then
                Fore = Color_Text(dlg.Color)
                Show_Colors()
            End If
        End Using
    End Sub

    Private Sub B_Back_Color_Click(sender As Object, e As EventArgs) Handles B_Back_Color.Click
        Using dlg As New ColorDialog
            If dlg.ShowDialog() = DialogResult.OK Then
                Back = Color_Text(dlg.Color)
                Show_Colors()
            End If
        End Using
    End Sub

    Private Sub B_Browse_Click(sender As Object, e As EventArgs) Handles B_Browse.Click
        Using dlg As New OpenFileDialog
            dlg.Filter = "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif|All files|*.*"
            If dlg.ShowDialog() = DialogResult.OK Then
                T_Image_Location.Text = dlg.FileName
                CB_Image.Checked = True
            End If
        End Using
    End Sub

    Private Sub T_Description_TextChanged(sender As Object, e As EventArgs) Handles T_Description.TextChanged
        L_Preview.Text = T_Description.Text
    End Sub

    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        If T_Description.Text.Trim = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Description is mandatory")
            Return
        End If
        If Not IsNumeric(T_Price.Text) Then
            Cls_Other_Functions.LocalizedMsgBox("Price must be a number")
            Return
        End If
        If T_Cost_Price.Text.Trim <> "" And Not IsNumeric(T_Cost_Price.Text) Then
            Cls_Other_Functions.LocalizedMsgBox("Cost Price must be a number")
            Return
        End If
        If CB_Image.Checked And T_Image_Location.Text.Trim = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Select the image of the service")
            Return
        End If
        Dim cost As Decimal = If(T_Cost_Price.Text.Trim = "", 0D, CDec(T_Cost_Price.Text))
        Try
            If Is_Existing() Then
                sql = "Update Setup_Description set Description=@Description,Price=@Price,Cost_Price=@Cost_Price,Duration=@Duration,Category=@Category,discount_flag=@Discount_Flag,Bundle=@Bundle,Image_Flag=@Image_Flag,Image_Location=@Image_Location,fore_Color=@Fore,Back_color=@Back where id=@ID"
            Else
                ' The flag columns get the values the hot fixes give existing services.
                sql = "insert into Setup_Description (Description,Price,Cost_Price,Duration,Category,discount_flag,Bundle,Image_Flag,Image_Location,fore_Color,Back_color,delete_flag,Predefined_Package,Number_Of_Sessions,Double_Service,Link_Account,A_ID,Account_Action,Link_Stock,Barcode,Invoice_Display_Flag,Action_Amount,Scaled_Item,VAT_Percentage) " &
                      "values (@Description,@Price,@Cost_Price,@Duration,@Category,@Discount_Flag,@Bundle,@Image_Flag,@Image_Location,@Fore,@Back,'0','0',0,'0','0',0,'','0','','1',0,'0',0); select SCOPE_IDENTITY()"
            End If
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Description", T_Description.Text.Trim.ToUpper)
            cmd.Parameters.AddWithValue("@Price", CDec(T_Price.Text))
            cmd.Parameters.AddWithValue("@Cost_Price", cost)
            cmd.Parameters.AddWithValue("@Duration", T_Duration.Text.Trim)
            cmd.Parameters.AddWithValue("@Category", T_Category.Text.Trim)
            cmd.Parameters.AddWithValue("@Discount_Flag", If(CB_Discount.Checked, "1", "0"))
            cmd.Parameters.AddWithValue("@Bundle", If(CB_Bundle.Checked, "1", "0"))
            cmd.Parameters.AddWithValue("@Image_Flag", If(CB_Image.Checked, "1", "0"))
            cmd.Parameters.AddWithValue("@Image_Location", T_Image_Location.Text.Trim)
            cmd.Parameters.AddWithValue("@Fore", Fore)
            cmd.Parameters.AddWithValue("@Back", Back)
            If Is_Existing() Then
                cmd.Parameters.AddWithValue("@ID", CDec(Service_ID))
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
                con.Open()
                _Service_ID = CDec(cmd.ExecuteScalar()).ToString
                con.Close()
                Place_In_Tile(Service_ID)
            End If
            Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
        Catch ex As Exception
            con.Close()
            Cls_Other_Functions.LocalizedMsgBox(ex.Message)
            Return
        End Try
        Refresh_Tiles()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the id into the tile that was double-clicked in Frm_Setup_Services: column c1..c6 of
    ''' the da_fast_sales row with that row number and category (type), adding the row when missing.
    ''' </summary>
    Sub Place_In_Tile(id As String)
        Dim column As String = Frm_Setup_Services.Column
        If Not IsNumeric(column) OrElse CInt(column) < 1 OrElse CInt(column) > 6 Then Return
        Dim type As String = CStr(CInt(Frm_Setup_Services.Header) + (7 * (CInt(Frm_Setup_Services.Header_Row) - 1)))
        Dim c As String = "c" & CInt(column)
        sql = "update da_fast_sales set " & c & "=@ID where row=@Row and type=@Type"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@ID", CDec(id))
        cmd.Parameters.AddWithValue("@Row", CDec(Frm_Setup_Services.Row))
        cmd.Parameters.AddWithValue("@Type", type)
        con.Open()
        Dim n As Integer = cmd.ExecuteNonQuery()
        con.Close()
        If n = 0 Then
            sql = "insert into da_fast_sales (c1,c2,c3,c4,c5,c6,row,type) values (0,0,0,0,0,0,@Row,@Type); update da_fast_sales set " & c & "=@ID where row=@Row and type=@Type"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@ID", CDec(id))
            cmd.Parameters.AddWithValue("@Row", CDec(Frm_Setup_Services.Row))
            cmd.Parameters.AddWithValue("@Type", type)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        End If
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        If Not Is_Existing() Then Return
        Try
            Dim x = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Service Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
            If x <> vbYes Then Return
            ' The service is flagged deleted, as the other setup lists do, and every tile holding it
            ' is cleared to 0 (the free tile).
            sql = "Update Setup_Description set delete_flag='1',Delete_User=@User,Delete_date=@Date where id=@ID; " &
                  "update da_fast_sales set c1=0 where c1=@ID; update da_fast_sales set c2=0 where c2=@ID; update da_fast_sales set c3=0 where c3=@ID; " &
                  "update da_fast_sales set c4=0 where c4=@ID; update da_fast_sales set c5=0 where c5=@ID; update da_fast_sales set c6=0 where c6=@ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper())
            cmd.Parameters.AddWithValue("@Date", Now)
            cmd.Parameters.AddWithValue("@ID", CDec(Service_ID))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            Cls_Other_Functions.LocalizedMsgBox(ex.Message)
            Return
        End Try
        Refresh_Tiles()
        Me.Close()
    End Sub

    ''' <summary>Redraws the tile grid of the service management window when it is open.</summary>
    Sub Refresh_Tiles()
        If Application.OpenForms.OfType(Of Frm_Setup_Services).Any() Then
            Try
                Frm_Setup_Services.Load_Grid()
            Catch
            End Try
        End If
    End Sub

    Private Sub T_Description_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Description.KeyPress, T_Category.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class
