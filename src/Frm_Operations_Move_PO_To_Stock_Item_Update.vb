' Loads one Purchase_Order_Details row, selected by the public ID field, into an edit form, then
' either saves the edited values back or soft-deletes the row. On load the row is read into the
' hidden grid DG_Temp, and each column is copied by its position into the matching control. The
' stored image is shown, or a shared placeholder if it cannot be read. Update can first copy a
' newly chosen image into a folder named after the purchase order, then writes every field back.
' Both Update and Delete reload the parent form's grid and close, and both reuse the connection
' built in Load.
Imports System.ComponentModel
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Public Class Frm_Operations_Move_PO_To_Stock_Item_Update

#Region "Class Variables"

    ''' <summary>
    ''' Must be set before the form is shown, because Load, Update and Delete all filter on it;
    ''' appending "" turns Nothing into an empty-string parameter.
    ''' </summary>
    Public ID As String
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public S_ID, POD_ID As String
    Private Entry_Date As String
    Private Save_Flag As String
    Private Supplier_Balance_Before As String
    Private Supplier_Balance_After As String
    Private Stock_ID As String
    Private Next_Barcode As String
    Private Item_Exist_Flag = "0"
    Private Barcode_Prefix_System As String
    Private Cost_USD As String
    Private Cost_EUR As String
    Private Cost_LBP As String
    Private Qty As String
    Private Price As String
    Private Gold_Flag As String
    Private Secondary_Flag As String
    Private Original_Barcode As String
    Private Entry_Date_Multiple_Qty As String
    Private OpenFileDialog1 As New OpenFileDialog

    Public Description As String
    ''' <summary>
    ''' Full path of the current image, taken from Image_File_Directory on load or from the picked
    ''' file on upload.
    ''' </summary>
    Public Directory As String
    ''' <summary>
    ''' An empty value means no image was loaded or picked, so Update stores Empty.jpg instead.
    ''' </summary>
    Public File_Name As String
    Public Inventory_ID As String
    Public Image_Directory As String

    ''' <summary>
    ''' Update resets this from configuration before calling Create_Image_Purchase_Order, because
    ''' that method appends the purchase order folder to whatever it already holds.
    ''' </summary>
    Public PO_Directory As String
    Private PRICE_LBP As String
    Private Price_USD As String
    Public Receiver As String

#End Region

#Region "Capture Image"
    ''' <summary>
    ''' Hands image capture to the shared capture form, tagging the request with the receiver value
    ''' "PO Update".
    ''' </summary>
    Private Sub B_Capture_Image_Click(sender As Object, e As EventArgs) Handles BP_Capture_Image.Click

        Frm_Capture_Image.Receiver = "PO Update"
        Frm_Capture_Image.Show()

    End Sub

#End Region

#Region "Upload Image"

    Private Sub B_Upload_Image_Click(sender As Object, e As EventArgs) Handles BP_Upload_Image.Click

        ' Allow the user to select an image.
        OpenFileDialog1.Filter = "Image (*.*) |*.*"
        ' Cancelling leaves the current picture and both paths unchanged.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' Display the selected image in a PictureBox if one was chosen.
        ' Surround with a Try block to avoid errors if the file is not a readable image.
        Try
            ' FromFile throws on a file that is not an image; the Catch then skips the path
            ' assignments below, so the previous selection stays in effect.
            Dim New_Image As System.Drawing.Image = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
            Dim Old_Image As System.Drawing.Image = PB_Gallery1.BackgroundImage
            Directory = OpenFileDialog1.FileName
            File_Name = OpenFileDialog1.SafeFileName
            PB_Gallery1.BackgroundImage = New_Image
            PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
            ' The old image is disposed only after the picture box points at the new one, so the
            ' box never shows a disposed image.
            If Old_Image IsNot Nothing Then Old_Image.Dispose()

        Catch

        End Try
    End Sub


    Sub Create_Image_Purchase_Order()

        ' The configured base must end with a separator; for example, "D:\PO\" with purchase order
        ' 15 gives "D:\PO\15\".
        PO_Directory = PO_Directory + Frm_Operations_Move_PO_To_Stock.T_PO_ID.Text + "\"

        If Not System.IO.Directory.Exists(PO_Directory) Then
            System.IO.Directory.CreateDirectory(PO_Directory)
        End If

        ' Copying is skipped when the image already sits at the target path. For example, a
        ' reopened row whose Directory is "D:\PO\15\pic.jpg" and whose File_Name is "pic.jpg" is
        ' not copied again.
        If Directory <> PO_Directory + File_Name Then
            Call Cls_Image_Compress_Save.Image_Compress_Save(Directory, PO_Directory, File_Name)
        End If

    End Sub

#End Region

#Region "Button Update"

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim msg As String
        Dim style As MsgBoxStyle
        Dim response As MsgBoxResult

        msg = "Are you sure you want to Update the Selected Entry ?"    ' Define message.
        style = MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical Or MsgBoxStyle.YesNo         ' Define buttons.
        response = Cls_Other_Functions.LocalizedMsgBox(msg, style, "Confirm  !")            ' Display message.
        If response = vbYes Then                                        ' User chose Yes.
            ' File_Name is non-empty either because the row already had an image or because one
            ' was uploaded.
            If File_Name <> "" Then
                PO_Directory = ConfigurationManager.AppSettings.Get("PO_Directory")
                Call Create_Image_Purchase_Order()
            Else                                                         'Use the Empty Image
                ' The stored path becomes "C:\Backoffice\Gallery\Empty.jpg", which is the same
                ' placeholder Load falls back to.
                File_Name = "Empty.jpg"
                PO_Directory = "C:\Backoffice\Gallery\"
            End If

            ' Every value is passed as control text, so any conversion to numeric column types
            ' happens on the server.
            sql = "Update Purchase_Order_Details set UOM=@UOM,Description=@Description,Brand=@Brand ,Category=@Category ,General1 =@General1, General2=@General2,QTY=@QTY,Choice=@Choice,Choice2=@Choice2,Cost_Price_Usd=@Cost_Price_Usd, General4=@General4,General3=@General3,Cost_Price_LBP=@Cost_Price_LBP,Cost_Price_Eur=@Cost_Price_Eur,Selling_Price_USd=@Selling_Price_USD, Selling_Price_LBP=@Selling_Price_LBP,Selling_Price_Eur=@Selling_Price_Eur, Image_File_Name=@Image_File_Name,Image_File_Directory=@Image_File_Directory where ID= @ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@UOM", CB_UOM.Text)
            cmd.Parameters.AddWithValue("@Description", T_Description.Text)
            cmd.Parameters.AddWithValue("@Brand", CB_Brand.Text)
            cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
            cmd.Parameters.AddWithValue("@General1", CB_General1.Text)
            cmd.Parameters.AddWithValue("@General2", CB_General2.Text)
            cmd.Parameters.AddWithValue("@QTY", T_QTY.Text)
            cmd.Parameters.AddWithValue("@Choice", CB_Choice.Text)
            cmd.Parameters.AddWithValue("@Choice2", T_Choice2.Text)
            cmd.Parameters.AddWithValue("@Cost_Price_Usd", T_Cost_Price_Usd.Text)
            cmd.Parameters.AddWithValue("@General4", CB_General4.Text)
            cmd.Parameters.AddWithValue("@General3", CB_General3.Text)
            cmd.Parameters.AddWithValue("@Cost_Price_LBP", T_Cost_Price_LBP.Text)
            cmd.Parameters.AddWithValue("@Cost_Price_Eur", T_Cost_Price_EUR.Text)
            cmd.Parameters.AddWithValue("@Selling_Price_USD", T_Selling_Price_USD.Text)
            cmd.Parameters.AddWithValue("@Selling_Price_LBP", T_Selling_Price_LBP.Text)
            cmd.Parameters.AddWithValue("@Selling_Price_Eur", T_Selling_Price_EUR.Text)
            cmd.Parameters.AddWithValue("@Image_File_Name", File_Name & "")
            ' Stores the full folder plus file name, which Load later reads back into Directory.
            cmd.Parameters.AddWithValue("@Image_File_Directory", PO_Directory & File_Name)
            cmd.Parameters.AddWithValue("@ID", ID & "")
            con.Open()
            ' Finally closes the connection even if the update fails; the exception still
            ' propagates, so the grid reload and Close below are skipped.
            Try
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try

            ' Refreshes the parent list so it shows the edited values before this form closes.
            Call Frm_Operations_Move_PO_To_Stock.Load_Grid()

            Close()
        End If
    End Sub

#End Region

#Region "Button Delete"
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim msg As String
        Dim style As MsgBoxStyle
        Dim response As MsgBoxResult

        msg = "Are you sure you want to Delete the Selected Entry ?"    ' Define message.
        style = MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical Or MsgBoxStyle.YesNo         ' Define buttons.
        response = Cls_Other_Functions.LocalizedMsgBox(msg, style, "Confirm Delete !")      ' Display message.
        If response = vbYes Then                                        ' User chose Yes.
            ' Soft delete: the row stays in the table, marked with the current time and the
            ' upper-cased login name.
            sql = "Update Purchase_Order_Details set delete_flag='1', delete_date=@Delete_Date, last_modified_by =@Last_Modified_By where ID =@ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Delete_Date", Now)
            cmd.Parameters.AddWithValue("@Last_Modified_By", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@ID", ID & "")
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' Same refresh-then-close order as Update, so the parent list reflects the flag.
            Call Frm_Operations_Move_PO_To_Stock.Load_Grid()
            Close()
        End If
    End Sub
#End Region

#Region "Button Cancel"

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

#End Region

#Region "LOAD"
    Private Sub Frm_Operations_Move_PO_To_Stock_Item_Update_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' Takes the first appSettings entry by index, so that entry's position in the config file
        ' matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        sql = " select Description,Category, General1,General2,Cost_Price_Usd, Cost_Price_LBP, Cost_Price_EUR,Selling_Price_USd, Selling_Price_LBP,Selling_Price_EUR,QTY,Barcode,choice, Brand,General3,General4,Choice2,UOM,Image_File_Name,Image_File_Directory FROM Purchase_Order_Details  where ID=@ID "

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@ID", ID & "")
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' The grid only holds the single result row; the column indices used below follow the
        ' order of the select list above.
        DG_Temp.DataSource = dt


        ' If no row matches ID, Item(0, 0) throws and the outer Catch leaves every control empty.
        Try
            T_Description.Text = DG_Temp.Item(0, 0).Value.ToString()
            CB_Category.Text = DG_Temp.Item(1, 0).Value.ToString()
            CB_General1.Text = DG_Temp.Item(2, 0).Value.ToString()
            CB_General2.Text = DG_Temp.Item(3, 0).Value.ToString()
            T_Cost_Price_Usd.Text = DG_Temp.Item(4, 0).Value.ToString()
            T_Cost_Price_LBP.Text = DG_Temp.Item(5, 0).Value.ToString()
            T_Cost_Price_EUR.Text = DG_Temp.Item(6, 0).Value.ToString()
            T_Selling_Price_USD.Text = DG_Temp.Item(7, 0).Value.ToString()
            T_Selling_Price_LBP.Text = DG_Temp.Item(8, 0).Value.ToString()
            T_Selling_Price_EUR.Text = DG_Temp.Item(9, 0).Value.ToString()
            T_QTY.Text = DG_Temp.Item(10, 0).Value.ToString()
            T_Barcode.Text = DG_Temp.Item(11, 0).Value.ToString()
            CB_Choice.Text = DG_Temp.Item(12, 0).Value.ToString()
            CB_Brand.Text = DG_Temp.Item(13, 0).Value.ToString()
            CB_General3.Text = DG_Temp.Item(14, 0).Value.ToString()
            CB_General4.Text = DG_Temp.Item(15, 0).Value.ToString()
            T_Choice2.Text = DG_Temp.Item(16, 0).Value.ToString()

            CB_UOM.Text = DG_Temp.Item(17, 0).Value.ToString()

            ' Display Image
            File_Name = DG_Temp.Item(18, 0).Value.ToString()
            ' Directory is the full stored path, not just a folder, so it can be read directly
            ' below.
            Directory = DG_Temp.Item(19, 0).Value.ToString()

            Try
                ' Reading the bytes into a MemoryStream keeps the file unlocked, whereas
                ' Image.FromFile keeps a lock on the file while the image is in use.
                PB_Gallery1.BackgroundImage = System.Drawing.Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(Directory)))
                PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
            Catch
                ' Any read failure, such as an empty path, a missing file or a non-image file,
                ' shows the shared placeholder instead.
                PB_Gallery1.BackgroundImage = System.Drawing.Image.FromFile("C:\Backoffice\Gallery\Empty.jpg")
                PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
            End Try

        Catch
        End Try

    End Sub
#End Region

End Class
