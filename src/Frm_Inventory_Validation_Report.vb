' Lists stock rows whose inventory quantity is not zero, filtered by barcode prefix, exact
' barcode, description, warehouse, category and supplier, and totals their quantities. Load fills
' the category, supplier and warehouse drop-downs from their setup tables, staging each result in
' the grid DG_TEMP, which the ID lookups also use. Choosing a category resolves its ID into CT_ID,
' and choosing or typing a supplier resolves S_ID. Button1 then builds the query from whichever
' filters are filled. All handlers share one connection created in Load and reuse the sql, cmd and
' adp fields, so Load must run before any other handler.
Imports System.Data.SqlClient

Public Class Frm_Inventory_Validation_Report
    ''' <summary>
    ''' These are reassigned by every handler that queries; con keeps the same connection object
    ''' from Load onward and is opened and closed around each query.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Only CT_ID and S_ID are assigned in this class; they hold the ID found for the chosen
    ''' category and supplier, or an empty string when the lookup fails.
    ''' </summary>
    Public Receiver, C_ID, CT_ID, SC_ID, S_ID As String
    Private Sub Frm_Inventory_Validation_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry, taken by position rather than by
        ' key.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Item(0)
        DG.RowTemplate.Height = System.Configuration.ConfigurationManager.AppSettings.Item("Row Template Height")
        CB_S_Category.Items.Clear()
        sql = " select Item_Category FROM Setup_Category where delete_flag='0' order by Item_Category asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim apps As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(apps)
        con.Close()
        DG_TEMP.DataSource = apps
        Try
            Dim i As Integer = 0
            ' The loop stops when i reaches Rows.Count - 1, so the grid's last row is never read.
            ' With 3 categories plus the grid's new-row placeholder, Rows.Count is 4 and rows 0 to
            ' 2 are added. Any error, such as an empty list, is swallowed by the empty Catch.
            Do
                CB_S_Category.Items.Add(DG_TEMP.Item(0, i).Value.ToString)
                i += 1
            Loop Until i = DG_TEMP.Rows.Count - 1
        Catch
        End Try

        CB_Supplier.Items.Clear()
        sql = " select Name FROM Suppliers where delete_flag='0' order by Name asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim app As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(app)
        con.Close()
        DG_TEMP.DataSource = app
        Try
            Dim i As Integer = 0
            Do
                CB_Supplier.Items.Add(DG_TEMP.Item(0, i).Value.ToString)
                i += 1
            Loop Until i = DG_TEMP.Rows.Count - 1
        Catch
        End Try

        ' The default warehouse is set even when the warehouse controls are hidden, and Button1
        ' filters on this text whatever its visibility.
        CB_Warehouse.Text = System.Configuration.ConfigurationManager.AppSettings.Item("Default Warehouse").ToString
        If System.Configuration.ConfigurationManager.AppSettings.Item("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If

        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim tt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(tt)
        con.Close()
        DG_TEMP.DataSource = tt
        Try
            Dim i As Integer = 0
            Do
                CB_Warehouse.Items.Add(DG_TEMP.Item(0, i).Value.ToString)
                i += 1
            Loop Until i = DG_TEMP.Rows.Count - 1
        Catch
        End Try


    End Sub

    Private Sub T_S_REF_NUMBER_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Barcode.KeyPress
        ' Code 39 is the apostrophe; marking the key handled keeps it out of the barcode box.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_S_Description_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_S_Cachette_Number_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Close()
    End Sub
    Private Sub CB_S_Category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_S_Category.SelectedIndexChanged

        Try
            sql = " Select ID FROM Setup_Category where Item_Category =@Category and delete_flag ='0'  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Category", CB_S_Category.Text)
            adp = New SqlDataAdapter(cmd)
            Dim apps As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(apps)
            con.Close()
            DG_TEMP.DataSource = apps
            ' With no matching row, reading cell (0,0) throws, so control passes to the Catch,
            ' which blanks the choice and CT_ID.
            CT_ID = DG_TEMP.Item(0, 0).Value.ToString
        Catch
            ' Closing here matters when Fill fails while the connection is open; otherwise the
            ' next Open on con would fail.
            con.Close()
            CB_S_Category.Text = ""
            CT_ID = ""
        End Try

    End Sub

    Private Sub P_Gold_Paint(sender As Object, e As PaintEventArgs) Handles P_Gold.Paint

    End Sub

    Private Sub CB_Supplier_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Supplier.SelectedIndexChanged

        Try
            sql = " Select ID FROM Suppliers where Name =@Name and delete_flag ='0'  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", CB_Supplier.Text)
            adp = New SqlDataAdapter(cmd)
            Dim apps As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(apps)
            con.Close()
            DG_TEMP.DataSource = apps
            S_ID = DG_TEMP.Item(0, 0).Value.ToString
        Catch
            con.Close()
            CB_Supplier.Text = ""
            S_ID = ""
        End Try

    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        sql = " Select Barcode, Category, Description,Qty_Inv From Stock I
            where Qty_Inv <>0    and delete_flag='0'  "
        ' Each optional clause is paired with a parameter added under the same test below;
        ' changing one test without the other leaves an unbound or unused parameter. A prefix of
        ' "AB" matches barcode "AB123".
        If T_Barcode_Prefix.Text <> "" Then sql &= " and    Barcode Like @Prefix + '%' "
        If T_Barcode.Text <> "" Then sql &= " and    Barcode = @Barcode "
        If T_Description.Text <> "" Then sql &= " and    Description = @Description "
        If CB_Warehouse.Text <> "" Then sql &= " and   warehouse =@Warehouse "
        If CB_S_Category.Text <> "" Then sql &= " and category=@Category "
        ' The supplier filter needs both the typed name and a resolved S_ID, so a name with no
        ' matching supplier adds no supplier filter at all.
        If CB_Supplier.Text <> "" And S_ID <> "" Then sql &= " and S_ID =@S_ID"
        cmd = New SqlCommand(sql, con)
        If T_Barcode_Prefix.Text <> "" Then cmd.Parameters.AddWithValue("@Prefix", T_Barcode_Prefix.Text)
        If T_Barcode.Text <> "" Then cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
        If T_Description.Text <> "" Then cmd.Parameters.AddWithValue("@Description", T_Description.Text)
        If CB_Warehouse.Text <> "" Then cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        If CB_S_Category.Text <> "" Then cmd.Parameters.AddWithValue("@Category", CB_S_Category.Text)
        If CB_Supplier.Text <> "" And S_ID <> "" Then cmd.Parameters.AddWithValue("@S_ID", S_ID)
        adp = New SqlDataAdapter(cmd)
        Dim apps As New DataTable()
        con.Open()
        ' Finally closes the connection even when the query fails, while the error still
        ' propagates out of the handler.
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(apps)
        Finally
            con.Close()
        End Try
        DG.DataSource = apps
        T_Total_Qty.Text = "0"
        ' A RowCount of 1 is treated as no data. Otherwise rows 0 to RowCount - 2 are summed. For
        ' quantities 5, -2 and 4 plus the placeholder row, RowCount is 4 and the total goes 0, 5,
        ' 3, 7.
        If Not DG.RowCount = 1 Then
            Dim y As Integer = 0
            Do
                ' The running total is kept as text and converted with CInt on each step, so a
                ' non-integer Qty_Inv raises an error here.
                T_Total_Qty.Text = CInt(T_Total_Qty.Text) + CInt(DG.Item("Qty_Inv", y).Value.ToString)
                y += 1
            Loop Until y = DG.RowCount - 1
        End If

    End Sub

    ''' <summary>
    ''' This runs on every keystroke. A name with no matching supplier keeps the typed text and clears S_ID.
    ''' </summary>
    Private Sub CB_Supplier_TextChanged(sender As Object, e As EventArgs) Handles CB_Supplier.TextChanged
        ' This runs the same lookup as CB_Supplier_SelectedIndexChanged. Unlike that handler, its
        ' Catch leaves the text as typed, so a partial name can still be finished.
        Try
            sql = " Select ID FROM Suppliers where Name =@Name and delete_flag ='0'  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", CB_Supplier.Text)
            adp = New SqlDataAdapter(cmd)
            Dim apps As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(apps)
            con.Close()
            DG_TEMP.DataSource = apps
            S_ID = DG_TEMP.Item(0, 0).Value.ToString
        Catch
            con.Close()
            S_ID = ""
        End Try
    End Sub
End Class
