' Sets up the purchase order form when it opens: it applies language and layout, shows or hides
' controls from app settings, and loads the barcode prefix and the warehouse list from the
' database. For a new order (Receiver not "Existing"), Load_PO_Number reserves the next PO number
' by inserting a Purchase_Order row. For an existing order, Load_Grid runs once the labels are
' set. Each query reuses the shared fields con, sql, cmd and adp, and opens and closes the
' connection around its own work.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.Configuration
Imports Seagull.BarTender.Print
Partial Public Class Frm_Operations_Purchase_Order
    Inherits System.Windows.Forms.Form

    Private Sub Frm_Operations_Purchase_Order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, so reordering the
        ' config file changes which database is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        If ConfigurationManager.AppSettings.Get("Consignment") = "True" Then
            CB_Consignment.Visible = True
        Else
            CB_Consignment.Visible = False
        End If
        If ConfigurationManager.AppSettings.Get("Stock PO Multiple Qty") = "True" Then
            CB_Multiple_Qty.Visible = True
        Else
            CB_Multiple_Qty.Visible = False
        End If
        If ConfigurationManager.AppSettings.Get("Image") = "True" Then
            P_Image.Visible = True

        Else
            P_Image.Visible = False
        End If

        ' Here the setting is converted to Boolean instead of being compared as text, so the cost
        ' panel is hidden only when it reads true and the user's access right is not 2.
        If ConfigurationManager.AppSettings.Get("Choice Coding Cost") = True And Frm_Login.T_Access_Right.Text <> "2" Then
            P_Cost.Visible = False
        Else
            P_Cost.Visible = True
        End If
        L_Cost.Text = "Total Cost Price " & Frm_Main.Main_Currency_Label

        L_Equivalent_Cost.Text = "Equivalent Cost Price" & Frm_Main.Secondary_Currency_Label

        sql = " select Prefix from Barcode_Prefix"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim DT As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT)
        con.Close()
        ' Only the first row's Prefix is used; an empty Barcode_Prefix table makes Rows(0) throw,
        ' and nothing here catches it.
        Barcode_Prefix_System = DT.Rows(0).ItemArray(0).ToString.Trim

        Entry_Date = Now
        Save_Flag = "0"
        ' Only new orders get a number, and getting one writes a row, so opening the form for a
        ' new order creates a database record.
        If Receiver <> "Existing" Then
            Load_PO_Number()
        End If

        Next_Barcode = "0"

        load_drop_down_lists()
        L_Choice1.Text = Frm_Main.Choice1
        L_Choice2.Text = Frm_Main.Choice2
        L_General1.Text = Frm_Main.General1
        L_General1_1.Text = Frm_Main.General1
        L_General2.Text = Frm_Main.General2
        L_General2_1.Text = Frm_Main.General2
        L_General3.Text = Frm_Main.General3
        L_General4.Text = Frm_Main.General4
        If Receiver = "Existing" Then
            Load_Grid()
        End If

        CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString

        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If
        ' Access rights 1, 2 and 4 may change the warehouse; any other right leaves the default
        ' from the setting above fixed.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If

        CB_Warehouse.Items.Clear()


        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim DT_Warehouse As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_Warehouse)
        con.Close()

        ' Do...Loop While adds row 0 before testing the count, so with no warehouses Rows(0)
        ' throws and the empty Catch leaves the list empty.
        Try
            Dim i As Int16
            i = 0
            Do
                CB_Warehouse.Items.Add(DT_Warehouse.Rows(i).ItemArray(0).ToString)
                i = i + 1
            Loop While i <> DT_Warehouse.Rows.Count
        Catch ex As Exception

        End Try


    End Sub
    Sub Load_PO_Number()
        Try
            sql = " select Max(PO_ID) FROM Purchase_Order where delete_flag='" & "0" & "' "

            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_Temp.DataSource = dt

            ' Max over no rows gives NULL, whose text is empty, so CInt throws and the Catch sets
            ' 101; a maximum of 250 gives 251.
            T_PO_ID.Text = CInt(DG_Temp.Item(0, 0).Value.ToString) + 1
        Catch ex As Exception
            ' The connection is closed here as well because the failure may come after con.Open.
            T_PO_ID.Text = "101"
            con.Close()
        End Try


        ' The row is stored as type "Gold Monture" with Delete_Flag and Move_Flag at 0, so the
        ' next Max query counts it and another form gets a higher number.
        sql = "Insert into Purchase_Order (PO_ID,Entry_Date,PO_Type,Modified_By,Delete_Flag,Move_Flag) Values (" _
            & "@PO_ID," _
            & "@Entry_Date,'" _
            & "Gold Monture" & "'," _
            & "@Modified_By,'" _
            & "0" & "','" _
            & "0" & "')"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@PO_ID", T_PO_ID.Text)
        cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
        ' Modified_By stores the logged-in user name in upper case.
        cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

    End Sub

End Class
