' Lets the user find a client and copies that client's details into the appointment details form
' passed in at construction. On load the grid columns are built, the caller's dataset gets its
' Clients table filled, and the "Lookup Focus" setting picks which box gets first focus. A search
' by name, mobile, remarks and code does one of three things: it copies a single match straight
' into the details form and closes, lists several matches for a Select click, or alerts and opens
' a prefilled new-client form when nothing matches. Both selection paths close with
' DialogResult.Abort, so callers read the chosen client from the details form's fields.
Option Explicit On
Imports System.Configuration
Imports DevExpress.XtraEditors

Public Class Frm_LookUp_Appointment

    ''' <summary>
    ''' Target of every selection; client data is written here rather than returned.
    ''' </summary>
    ReadOnly m_customForm As Frm_Appointments_Manager_Details
    Private m_DataSet As DataSet1
    Private Sub Frm_LookUp_Appointment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        CreateClientSchema()
        Me.ClientTableAdapter.Fill(m_DataSet.Clients)
        ' Any value other than "Code", including a missing key, gives the mobile box first focus.
        If ConfigurationManager.AppSettings.Get("Lookup Focus") = "Code" Then
            T_Code.TabIndex = "0"
            T_Mobile.TabIndex = "1"
            T_Code.Focus()

        Else
            T_Code.TabIndex = "1"
            T_Mobile.TabIndex = "0"
            T_Mobile.Focus()

        End If
    End Sub

    Sub New(_customForm As Frm_Appointments_Manager_Details, _dataset As DataSet1)

        m_customForm = _customForm
        m_DataSet = _dataset

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Protected Friend Overridable Function ShowMessageBox(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
        Return XtraMessageBox.Show(Me, text, caption, buttons, icon)
    End Function

    Private Sub Cancel_Click(sender As Object, e As EventArgs)
        DialogResult = DialogResult.Abort
        Me.Close()

    End Sub

    Private Sub ClearForm()
        T_Name.Text = String.Empty
        T_Code.Text = String.Empty
        T_Mobile.Text = String.Empty
        T_Remarks.Text = String.Empty
    End Sub

    Private Sub CreateClientSchema()
        ' Columns are added only while the grid has none. Their order must match the value order
        ' in B_Search_Click's Rows.Add: button, ID, Name, Mobile, Remarks, Discount, Code.
        If DG_Clients.Columns.Count = 0 Then

            Dim button__1 = New DataGridViewButtonColumn()
            button__1.HeaderText = "Action"
            button__1.Name = "Select"
            button__1.Text = "Select"
            button__1.UseColumnTextForButtonValue = True
            button__1.FlatStyle = FlatStyle.System
            DG_Clients.Columns.Add(button__1)

            Me.DG_Clients.Columns.Add("ID", "ID")
            Me.DG_Clients.Columns.Add("Name", "Name")
            Me.DG_Clients.Columns.Add("Mobile", "Mobile")
            Me.DG_Clients.Columns.Add("Remarks", "Remarks")
            ' Cells are looked up by the name "Discount", not by the header text.
            Me.DG_Clients.Columns.Add("Discount", "Fidelity_Discount")
            Me.DG_Clients.Columns.Add("Code", "Code")
            Me.DG_Clients.Columns("ID").Visible = False
            Me.DG_Clients.Columns("Code").Visible = False
        End If
    End Sub

    Private Sub ClientGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Clients.CellContentClick
        ' Header clicks carry row index -1. A content click in any column of a data row selects
        ' that row, not only a click on the Select button.
        If e.RowIndex < 0 Then
            Return
        End If
        Dim dgv = CType(sender, DataGridView)
        Dim row = dgv.Rows(e.RowIndex)

        Me.m_customForm.C_ID = CStr(row.Cells("ID").Value)
        Me.m_customForm.T_Name.Text = CStr(row.Cells("Name").Value)
        m_customForm.Mobile = CStr(row.Cells("Mobile").Value)
        m_customForm.T_Client_Remarks.Text = CStr(row.Cells("Remarks").Value)
        m_customForm.Client_Discount = CStr(row.Cells("Discount").Value)
        ' The swipe flag is "1" only if the client has a code and the user typed a code. For
        ' example, a coded client found by mobile alone gets "0", and Client_Code is left
        ' unchanged.
        If row.Cells("Code").Value.ToString() <> "" And T_Code.Text <> "" Then
            m_customForm.Magnetic_Card_Swipe = "1"
            m_customForm.Client_Code = CStr(row.Cells("Code").Value)
        Else
            m_customForm.Magnetic_Card_Swipe = "0"
        End If

        DialogResult = DialogResult.Abort
        Me.Close()

    End Sub

    Private Sub MobileBox_EditValueChanged(sender As Object, e As EventArgs) Handles T_Mobile.EditValueChanged

    End Sub

    Private Sub MobileBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Mobile.KeyPress
        ' Enter (character 13) runs the search.
        If Asc(e.KeyChar) = 13 Then
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' Old results are cleared so each search shows only its own matches.
        DG_Clients.Rows.Clear()

        Dim results = ClientTableAdapter.SearchClients(T_Name.Text, T_Mobile.Text, T_Remarks.Text, T_Code.Text)
        If results.Count > 0 Then

            If results.Count = 1 Then

                ' With one match, Count - 1 is index 0. Here the swipe flag depends only on the
                ' client's code, not on whether the code box was filled.
                Me.m_customForm.C_ID = CStr(results(results.Count - 1).ID)
                Me.m_customForm.T_Name.Text = results(results.Count - 1).Name
                m_customForm.Mobile = results(results.Count - 1).Mobile
                ' Null remarks become an empty string. The other columns are read directly.
                Me.m_customForm.T_Client_Remarks.Text = If(results(results.Count - 1).IsRemarksNull, String.Empty, results(results.Count - 1).Remarks)
                m_customForm.Client_Discount = results(results.Count - 1).Fidelity_Discount
                If results(results.Count - 1).Code <> "" Then

                    m_customForm.Magnetic_Card_Swipe = "1"
                    m_customForm.Client_Code = results(results.Count - 1).Code

                Else
                    m_customForm.Magnetic_Card_Swipe = "0"
                End If

                DialogResult = DialogResult.Abort
                Me.Close()

            Else
                For Each item In results
                    ' The leading empty string fills the button column, which shows "Select"
                    ' through UseColumnTextForButtonValue.
                    DG_Clients.Rows.Add(String.Empty, item.ID, item.Name, item.Mobile, If(item.IsRemarksNull, String.Empty, item.Remarks), item.Fidelity_Discount, item.Code)

                Next
            End If
        Else
            ShowMessageBox("No result found", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
            CreateNew_Click(Nothing, Nothing)
        End If
    End Sub


    ''' <summary>
    ''' Closes without setting DialogResult and without changing the details form.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub CreateNew_Click(sender As Object, e As EventArgs) Handles CreateNew.Click

        ' The modal new-client form is disposed by Using. Its result is not read, and the grid is
        ' cleared, so the user must search again to pick the new client.
        Using frm = New Frm_Accounts_Client_New
            frm.T_Name.Text = T_Name.Text
            frm.T_Mobile.Text = T_Mobile.Text
            frm.T_Remarks.Text = T_Remarks.Text
            frm.T_Code.Text = T_Code.Text
            frm.ShowDialog()
        End Using
        DG_Clients.Rows.Clear()

    End Sub

    Private Sub CodeBox_EditValueChanged(sender As Object, e As EventArgs) Handles T_Code.EditValueChanged

    End Sub

    ''' <summary>
    ''' Enter here also runs the search, the same as in the mobile box.
    ''' </summary>
    Private Sub CodeBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Code.KeyPress
        If Asc(e.KeyChar) = 13 Then
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub
End Class
