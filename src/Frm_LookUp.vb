Imports System.Data.SqlClient
Imports System.Configuration
''' <summary>
''' Lookup form shared by many screens. The caller writes a key into the hidden T_Receiver before
''' showing it. That exact text picks the query in B_Search_Click, the target screen in
''' DataGridView1_CellContentClick and the new-record screen in B_New_Click. The form implements
''' DPFP.Capture.EventHandler so that fingerprint reader callbacks arrive in OnComplete and the
''' other On members below.
''' </summary>
Public Class Frm_LookUp
    Implements DPFP.Capture.EventHandler
    '***************************************************************************************** Variables
    Dim sql As String
    Dim con As SqlConnection '' Local DB
    Dim con2 As SqlConnection '' cloud DB
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    '*****************************************************************************************
    Public Session_ID As String
    ''' <summary>
    ''' When not empty, client searches are restricted to this one ID. Process_Login sets it after a
    ''' fingerprint match and it is not cleared afterwards, so later searches on the same form
    ''' instance keep that filter.
    ''' </summary>
    Public C_ID As String
    ''' <summary>
    ''' This is "1" when the last client search used the code box and "0" otherwise. It is handed to
    ''' Frm_Appointment_Set on the "APT" branch.
    ''' </summary>
    Public Magnetic_Card_Swipe As String
    '*****************************************************************************************
    Dim Verificator As DPFP.Verification.Verification
    Dim Capturer As DPFP.Capture.Capture
    Dim Enroller As DPFP.Processing.Enrollment
    Dim Template As DPFP.Template
    '****************************************************************************************
    Public Delegate Sub FunctionCall()
    '*****************************************************************************************
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' The last grid row is the empty new-row placeholder, because AllowUserToAddRows is left
        ' at its default, so a click on it is ignored. This is also why RowCount is always one
        ' more than the number of matches.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            Try
                ' con may still be open from an earlier read that ended in an exception. Close on
                ' a closed connection does nothing.
                con.Close()
            Catch
            End Try
            ' Rows whose ID cell is empty are skipped. A DBNull cell gives "" from ToString.
            If DG.Item(1, DG.SelectedRows(0).Index).Value.ToString() <> "" Then
                Try
                    ' Grid column N holds query column N-1, because the designer SELECT button
                    ' column stays at index 0 and bound columns are added after it. For the client
                    ' query this gives 1 ID, 2 Name, 3 Account_balance, 4 mobile, 5 email, 6
                    ' address, 7 Remarks, 8 Fidelity_Discount, 9 code, 10 Groups, 11 Mobile2, 12
                    ' Account_balance_Room, 13 Club_Member, 14 Room #, 15 Nationality, 16 MOF, 17
                    ' Bday_Flag, 18 Bday_Date and 19 Reset_Date. Reordering the SELECT list shifts
                    ' every index used below. Receiver strings are compared exactly, case
                    ' included.
                    If T_Receiver.Text = "Client Profile" Then
                        Frm_Accounts_Client_New.B_Save.Enabled = False
                        Frm_Accounts_Client_New.B_Update.Enabled = True
                        Frm_Accounts_Client_New.B_Delete.Enabled = True
                        ' A "0" or empty (DBNull) discount unchecks the fidelity box. Any other
                        ' value, such as "5", checks it.
                        If DG.Item(8, DG.SelectedRows(0).Index).Value.ToString = "0" Or DG.Item(8, DG.SelectedRows(0).Index).Value.ToString = "" Then
                            Frm_Accounts_Client_New.L_Discount.Visible = False
                            Frm_Accounts_Client_New.T_Discount.Visible = False
                            Frm_Accounts_Client_New.CB_Fidelity.Checked = False
                        Else
                            Frm_Accounts_Client_New.L_Discount.Visible = False
                            Frm_Accounts_Client_New.T_Discount.Visible = False
                            Frm_Accounts_Client_New.CB_Fidelity.Checked = True
                        End If
                        Try
                            Frm_Accounts_Client_New.Text = "Accounts -> Client -> Maintenance"
                            Frm_Accounts_Client_New.L_Client_ID.Visible = True
                            Frm_Accounts_Client_New.T_ID.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                            Frm_Accounts_Client_New.T_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                            Frm_Accounts_Client_New.T_Mobile.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                            Frm_Accounts_Client_New.T_EMAIL.Text = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
                            Frm_Accounts_Client_New.T_Address.Text = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
                            Frm_Accounts_Client_New.T_Remarks.Text = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString
                            Frm_Accounts_Client_New.T_Discount.Text = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString
                            Frm_Accounts_Client_New.T_Code.Text = DG.Item(9, DG.SelectedRows(0).Index).Value.ToString
                            Frm_Accounts_Client_New.CB_Group.Text = DG.Item(10, DG.SelectedRows(0).Index).Value.ToString
                            Frm_Accounts_Client_New.T_Mobile_2.Text = DG.Item(11, DG.SelectedRows(0).Index).Value.ToString
                            ' Club_Member is "1" for a club member, as the profile form saves it.
                            If DG.Item(13, DG.SelectedRows(0).Index).Value.ToString.Trim = "1" Then
                                Frm_Accounts_Client_New.CB_Club.Checked = True
                            Else
                                Frm_Accounts_Client_New.CB_Club.Checked = False
                            End If
                            Frm_Accounts_Client_New.T_Room.Text = DG.Item(14, DG.SelectedRows(0).Index).Value.ToString
                            Frm_Accounts_Client_New.CB_Nationality.Text = DG.Item(15, DG.SelectedRows(0).Index).Value.ToString
                            Frm_Accounts_Client_New.T_MOF.Text = DG.Item(16, DG.SelectedRows(0).Index).Value.ToString
                            ' The value is trimmed, so a padded value such as "1 " still counts.
                            If DG.Item(17, DG.SelectedRows(0).Index).Value.ToString.Trim = "1" Then
                                Frm_Accounts_Client_New.CB_Birthday.Checked = True
                            Else
                                Frm_Accounts_Client_New.CB_Birthday.Checked = False
                            End If
                            Frm_Accounts_Client_New.DTP_DOB.Text = DG.Item(18, DG.SelectedRows(0).Index).Value.ToString
                            Frm_Accounts_Client_New.DTP_Reset_Date.Text = DG.Item(19, DG.SelectedRows(0).Index).Value.ToString
                            ' Loads the stored fingerprint into the profile form. A NULL ThumbImp
                            ' leaves Frm_Accounts_Client_New.Template as it was. If several rows
                            ' come back, the last non-null one wins.
                            Try
                                ' Me.Invoke called on the UI thread runs the delegate at once and
                                ' waits, so sql is set before the next line reads it.
                                Me.Invoke(New FunctionCall(Sub()
                                                               sql = "select ThumbImp from Clients where id = @ID ;"
                                                           End Sub))
                                cmd = New SqlCommand(sql, con)
                                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                                con.Open()
                                Dim dr As SqlDataReader = cmd.ExecuteReader()
                                If dr.HasRows Then
                                    While dr.Read()
                                        If Not dr.IsDBNull(0) Then
                                            Dim tm As New DPFP.Template(dr.GetStream(0))
                                            If tm IsNot Nothing Then
                                                Frm_Accounts_Client_New.Template = tm
                                            End If
                                        End If
                                    End While
                                End If
                            Catch
                                ' On success, the reader and con are left open. Only this failure
                                ' path closes them here, and B_Search_Click closes con before its
                                ' next use.
                                Try
                                    con.Close()
                                Catch
                                End Try
                            End Try
                            ' An exception anywhere in this block skips Show and Close, which
                            ' leaves the lookup open and the profile form partly filled.
                            Frm_Accounts_Client_New.Show()
                            Me.Close()
                        Catch
                        End Try
                    ElseIf T_Receiver.Text = "Order Return Other Client" Then
                        Frm_Operations_Return.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Return.T_Balance_Before.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Return.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString & " - Balance:" & DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Return.T_Client.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Order Return Other Branch" Then
                        Frm_Operations_Cloud_Return_From_Other_Branch.Client_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Cloud_Return_From_Other_Branch.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString & " - Balance:" & DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Helpers Service Client Search" Then
                        Frm_Operations_Helper_Services.First_C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.T_Client_Balance.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.T_Client_Mobile.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.T_Helper_Operations_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.T_Helpers_Charges_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.T_Reminders_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Package Management" Then
                        Frm_Operations_Package_Management.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Package_Management.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Reservation Management New" Then
                        Frm_Operations_Reservation_Management.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Reservation_Management.T_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Money Transfer" Then
                        Frm_Operations_Money_Tranfer.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Money_Tranfer.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Money Transfer R" Then
                        Frm_Operations_Money_Tranfer.C_ID_R = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Money_Tranfer.T_Client_Name_R.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Helpers Operations Client" Then
                        Frm_Operations_Helper_Services.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.T_Helper_Operations_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.T_Helpers_Charges_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.T_Reminders_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Helpers Operations Client Filter" Then
                        Frm_Operations_Helper_Services.C_ID_Filter = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.Client_Filter_Search()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Helpers Operations Client Filter Cloud" Then
                        Frm_Helpers_Search_Other_Branches.Client_ID_Filter = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Helpers_Search_Other_Branches.Client_Filter_Search()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Single SMS" Then
                        Frm_Bulk_SMS_Single_Client.T_Mobile.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Bulk_SMS_Single_Client.T_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Supplier Repair" Then
                        Frm_Operations_Repair_Order.S_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Repair_Order.T_Supplier_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Client Repair" Then
                        Frm_Operations_Repair_Order.Client_Id = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Repair_Order.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "White List" Then
                        Setup_Add_White_List.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Setup_Add_White_List.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Supplier Credit Note" Then
                        Frm_Operations_Supplier_Credit_Note.Ref_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Supplier_Credit_Note.T_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Supplier_Credit_Note.Balance_Before = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Transfer Supplier" Then
                        Frm_Operations_Transfer_New.S_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Transfer_New.T_Supplier_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Order New" Then
                        Frm_Operations_New.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_New.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_New.Balance_Before = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_New.L_Balance.Text = "Balance: " & Frm_Main.Main_Currency_Label & DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_New.Mobile = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_New.Email = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_New.Address = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_New.MOF = DG.Item(16, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_New.Client_Discount = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_New.Client_Room = DG.Item(14, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_New.T_Barcode.Focus()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Consignment Order New" Then
                        Frm_Operations_Consignment_Order.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Consignment_Order.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Consignment_Order.Balance_Before = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Consignment_Order.L_Balance.Text = "Balance: " & Frm_Main.Main_Currency_Label & DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Consignment_Order.Mobile = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Consignment_Order.Email = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Consignment_Order.Address = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Consignment_Order.MOF = DG.Item(16, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Consignment_Order.Client_Discount = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Consignment_Order.Client_Room = DG.Item(14, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Consignment_Order.T_Barcode.Focus()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Quotation New" Then
                        Frm_Operations_Quotation_New.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Quotation_New.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Quotation_New.Balance_Before = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Quotation_New.Mobile = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Quotation_New.Email = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Quotation_New.Address = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Quotation_New.MOF = DG.Item(16, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Quotation_New.Client_Discount = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Quotation_New.Client_Room = DG.Item(14, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Client Payment" Then
                        Frm_Accounts_Client_Payment.T_C_ID.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Client_Payment.T_Client_NAME.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Client_Payment.T_Account.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Client_Payment.T_Account_Before.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Client_Payment.T_Mobile.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Client_Payment.T_Address.Text = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Client_Payment.MOF = DG.Item(16, DG.SelectedRows(0).Index).Value.ToString
                        ' Read by column name rather than by index, so this one value does not
                        ' depend on column position.
                        Frm_Accounts_Client_Payment.Email = DG.Item("email", DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Client_Payment.RECEIVER = "NEW"
                        Frm_Accounts_Client_Payment.Show()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Client Details" Then
                        Frm_Reports_Client_Details.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        ' The report start date is set to ten days before today. The Date is
                        ' turned into text with the current culture before the picker parses it
                        ' back.
                        Frm_Reports_Client_Details.DTP_From.Text = Today.AddDays(-10)
                        Frm_Reports_Client_Details.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString & " - Balance:" & DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Reports_Client_Details.Show()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Consignment Target Client" Then
                        Frm_Operations_Consignment_Orders_Actions.TC_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Consignment_Orders_Actions.T_Client_Target.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString & " - Balance:" & DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Consignment Actions" Then
                        Frm_Operations_Consignment_Orders_Actions.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Consignment_Orders_Actions.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString & " - Balance:" & DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "APT" Then
                        Frm_Appointment_Set.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Appointment_Set.Mobile = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Appointment_Set.T_Client_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString & "-" & DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Appointment_Set.Client_Discount = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Appointment_Set.Client_Code = DG.Item(9, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Appointment_Set.T_Client_Remarks.Text = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Appointment_Set.Magnetic_Card_Swipe = Magnetic_Card_Swipe
                        Frm_Appointment_Set.Load_Last_Services()
                        Frm_Appointment_Set.Load_Client_Loyalty_Eligibility()
                        Dim Client_Discount As String = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString()
                        Me.Close()
                    ElseIf T_Receiver.Text = "APT MANAGER" Then
                        Frm_Appointments_Manager_Details.C_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Appointments_Manager_Details.Mobile = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Appointments_Manager_Details.T_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString & "-" & DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Appointments_Manager_Details.Client_Discount = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Appointments_Manager_Details.T_Client_Remarks.Text = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString
                        Dim Client_Discount As String = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Client Statement" Then
                        Frm_Accounts_Client_Statement.T_Client_ID.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Client_Statement.T_NAME.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Client_Statement.T_Account.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Client_Statement.T_Room_Balance.Text = DG.Item(12, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Client_Statement.email = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Client_Statement.Show()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Client Adjustment" Then
                        Frm_Operations_Adjustments_New.Ref_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Adjustments_New.T_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Adjustments_New.Balance_Before = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Supplier Adjustment" Then
                        Frm_Operations_Adjustments_New.Ref_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Adjustments_New.T_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Adjustments_New.Balance_Before = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "SUPPLIER ST" Then
                        Me.Close()
                    ElseIf T_Receiver.Text = "SUPPLIER PROFILE" Then
                        Frm_Accounts_Supplier_New.B_Save.Enabled = False
                        Frm_Accounts_Supplier_New.B_Update.Enabled = True
                        Frm_Accounts_Supplier_New.B_Delete.Enabled = True
                        Frm_Accounts_Supplier_New.Text = "Accounts -> Supplier -> Maintenance"
                        Frm_Accounts_Supplier_New.L_Supplier_ID.Visible = True
                        Frm_Accounts_Supplier_New.T_S_ID.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_New.T_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_New.T_MOF.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_New.T_Phone.Text = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_New.T_Mobile.Text = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_New.T_EMAIL.Text = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_New.T_Address.Text = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_New.DTP_Active_Date.Text = DG.Item(9, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_New.T_Remarks.Text = DG.Item(10, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_New.CB_Type.Text = DG.Item(11, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_New.Show()
                        Me.Close()
                    ElseIf T_Receiver.Text = "SUPPLIER EXPENSE REPORT" Then
                        Frm_Reports_Expenses_Simple.Show()
                        Me.Close()
                    ElseIf T_Receiver.Text = "PO" Then
                        Frm_Operations_PO_New.S_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_PO_New.T_Supplier_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_PO_New.Show()
                        Me.Close()
                    ElseIf T_Receiver.Text = "PO Import" Then
                        Frm_Import_Excel.S_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Me.Close()
                    ElseIf T_Receiver.Text = "Purchase Order" Then
                        Frm_Operations_Purchase_Order.S_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Purchase_Order.T_Supplier_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Purchase_Order.Show()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Account Expense New" Then
                        Frm_Operations_Expenses_New.T_S_ID.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Expenses_New.T_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Expenses_New.T_Account.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Expenses_New.Show()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Account Expense New Helper" Then
                        Frm_Operations_Helper_Services.S_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.T_Helper_Expenses_T_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.Supplier_Balance_Before = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Helper_Services.Show()
                        Me.Close()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Gift Voucher From" Then
                        Frm_Operations_Gift_Voucher_New.C_ID_From = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Gift_Voucher_New.T_Name_From.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Gift_Voucher_New.Show()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Gift Voucher To" Then
                        Frm_Operations_Gift_Voucher_New.C_ID_To = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Gift_Voucher_New.T_Name_To.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Operations_Gift_Voucher_New.Show()
                        Me.Close()
                    ElseIf T_Receiver.Text = "SUPPLIER PMT" Then
                        Frm_Accounts_Supplier_Payment.T_S_ID.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_Payment.T_NAME.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_Payment.T_Account.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_Payment.T_MOF.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_Payment.T_Mobile.Text = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_Payment.T_Address.Text = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_Payment.RECEIVER = "NEW"
                        Frm_Accounts_Supplier_Payment.Show()
                        Me.Close()
                    ElseIf T_Receiver.Text = "Client PV" Then
                        Frm_Account_Client_Payment_Voucher.T_S_ID.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Account_Client_Payment_Voucher.T_NAME.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Account_Client_Payment_Voucher.T_Account.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Account_Client_Payment_Voucher.T_Account_Before.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Account_Client_Payment_Voucher.T_Mobile.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Account_Client_Payment_Voucher.T_Address.Text = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Account_Client_Payment_Voucher.T_MOF.Text = DG.Item(16, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Account_Client_Payment_Voucher.RECEIVER = "NEW"
                        Frm_Account_Client_Payment_Voucher.Show()
                        Me.Close()
                    ElseIf T_Receiver.Text = "SUPPLIER STATEMENT" Then
                        Frm_Accounts_Supplier_Statement.T_S_ID.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_Statement.T_NAME.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_Statement.T_Account.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                        Frm_Accounts_Supplier_Statement.Show()
                        Me.Close()
                    End If
                Catch
                End Try
            End If
        End If
    End Sub
    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same body as T_LookUp_KeyPress below, which handles T_LookUp.KeyPress; with both joined, Enter
    ''' searched twice and the second search (on the closed lookup) turned the profile it had just
    ''' opened into a new-client form.
    ''' </summary>
    Private Sub Tb_LookUp_KeyPress(sender As Object, e As KeyPressEventArgs)   ''''' Look Up
        ' Character 39, the apostrophe, is swallowed at the keyboard. Pasted text does not pass
        ' through KeyPress and can still contain it.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
        If (e.KeyChar = Chr(13)) Then
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub
    Private Sub B_New_Click(sender As Object, e As EventArgs) Handles B_New.Click
        ' Stops the fingerprint reader first, so no OnComplete callback can run a search while the
        ' new-record screen opens.
        Stop_Capture()
        Try
            If T_Receiver.Text = "Order New" Then
                Frm_Accounts_Client_New.Text = "Accounts -> Client -> New"
                Frm_Accounts_Client_New.Receiver = "Order New"
                Frm_Accounts_Client_New.L_Client_ID.Visible = False
                Frm_Accounts_Client_New.B_Update.Enabled = False
                Frm_Accounts_Client_New.B_Delete.Enabled = False
                Frm_Accounts_Client_New.B_Save.Enabled = True
                Frm_Accounts_Client_New.Show()
                ' This form sets TopMost in Load. Turning it off here and setting it on the new
                ' form keeps the new form above the lookup.
                Me.TopMost = False
                Frm_Accounts_Client_New.TopMost = True
                Me.Close()
            ElseIf T_Receiver.Text = "APT" Then
                Try
                    ' The mobile is prefilled from Frm_Main only when T_Date_Time is at most three
                    ' minutes old. Days and seconds are ignored. For example, 2 min 59 s gives 2
                    ' and prefills, 1 h 2 min gives 62 and does not, and 1 day 2 min gives 2 and
                    ' prefills. A T_Date_Time that CDate cannot parse skips the prefill.
                    Dim totaltime As TimeSpan = Now.Subtract(CDate(Frm_Main.T_Date_Time.Text))
                    Dim totalmin As Integer = totaltime.Hours * 60 + totaltime.Minutes
                    If Not totalmin > 3 Then
                        Frm_Accounts_Client_New.T_Mobile.Text = Frm_Main.T_NUM.Text
                    End If
                Catch
                End Try
                Frm_Accounts_Client_New.Text = "Accounts -> Client -> New"
                Frm_Accounts_Client_New.Receiver = "APT"
                Frm_Accounts_Client_New.L_Client_ID.Visible = False
                Frm_Accounts_Client_New.B_Update.Enabled = False
                Frm_Accounts_Client_New.B_Delete.Enabled = False
                Frm_Accounts_Client_New.B_Save.Enabled = True
                Frm_Accounts_Client_New.Show()
                Me.TopMost = False
                Frm_Accounts_Client_New.TopMost = True
                Me.Close()
            ElseIf T_Receiver.Text = "Gym Member New" Then
                Frm_Accounts_Client_New.Receiver = "Gym Member New"
                Frm_Accounts_Client_New.Text = "Accounts -> Client -> New"
                Frm_Accounts_Client_New.L_Client_ID.Visible = False
                Frm_Accounts_Client_New.B_Update.Enabled = False
                Frm_Accounts_Client_New.B_Delete.Enabled = False
                Frm_Accounts_Client_New.B_Save.Enabled = True
                Frm_Accounts_Client_New.Show()
                Me.TopMost = False
                Frm_Accounts_Client_New.TopMost = True
                Me.Close()
            ElseIf T_Receiver.Text = "Helpers Service Client Search" Or T_Receiver.Text = "Money Transfer R" Or T_Receiver.Text = "Money Transfer" Or T_Receiver.Text = "Client Profile" Or T_Receiver.Text = "Helpers Operations Client" Or T_Receiver.Text = "Client PMT" Or T_Receiver.Text = "Operation New" Or T_Receiver.Text = "Quotation New" Then
                Frm_Accounts_Client_New.Text = "Accounts -> Client -> New"
                Frm_Accounts_Client_New.L_Client_ID.Visible = False
                Frm_Accounts_Client_New.B_Update.Enabled = False
                Frm_Accounts_Client_New.B_Delete.Enabled = False
                Frm_Accounts_Client_New.B_Save.Enabled = True
                Frm_Accounts_Client_New.Show()
                Me.TopMost = False
                Frm_Accounts_Client_New.TopMost = True

            ElseIf T_Receiver.Text = "Account Expense New" Or T_Receiver.Text = "Account Expense New Gen" Or T_Receiver.Text = "Account Expense New Helper" Or T_Receiver.Text = "SUPPLIER PROFILE" Or T_Receiver.Text = "PO" Or T_Receiver.Text = "SUPPLIER ST" Or T_Receiver.Text = "SUPPLIER PO" Or T_Receiver.Text = "SUPPLIER PMT" Or T_Receiver.Text = "SUPPLIER EXPENSE" Or T_Receiver.Text = "SUPPLIER STATEMENT" Then
                Frm_Accounts_Supplier_New.Text = "Accounts -> Supplier -> New"
                Frm_Accounts_Supplier_New.L_Supplier_ID.Visible = False
                Frm_Accounts_Supplier_New.B_Update.Enabled = False
                Frm_Accounts_Supplier_New.B_Delete.Enabled = False
                Frm_Accounts_Supplier_New.B_Save.Enabled = True
                Frm_Accounts_Supplier_New.Show()
                Me.TopMost = False
                Frm_Accounts_Supplier_New.TopMost = True
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs one of three queries chosen by T_Receiver: the cloud client view on con2, the suppliers
    ''' table, or the local clients table. When exactly one row matches, it is forwarded at once
    ''' through the click handler. When no client matches, a new-client form opens.
    ''' </summary>
    Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' Open throws on a connection that is already open, and earlier paths, such as the thumb
        ' read in the click handler, can leave con open.
        Try
            con.Close()
        Catch
        End Try
        DG.Visible = True
        If T_Receiver.Text = "Helpers Operations Client Filter Cloud" Then
            If C_ID <> "" Then
                ' Precedence is C_ID first, then both boxes empty (all clients), then name/mobile
                ' text, and otherwise the code alone. When a code is typed, the name/mobile text
                ' is ignored.
                sql = " select ID as [CLIENT ID],Name ,Account_balance from Clients_V where delete_flag='0' and ID=@C_ID"
            ElseIf T_Code.Text = "" And T_LookUp.Text = "" Then
                sql = " select ID as [CLIENT ID],Name ,Account_balance from Clients_V where delete_flag='0' order by Name asc"
            ElseIf T_Code.Text = "" Then
                sql = " select ID as [CLIENT ID],Name ,Account_balance from Clients_V where (Name like N'%' + @LookUp + '%' or mobile like N'%' + @LookUp + '%' or mobile2 like N'%' + @LookUp + '%') and delete_flag='0' order by Name asc"
            Else
                sql = " select ID as [CLIENT ID],Name ,Account_balance from Clients_V where (code =@Code ) and delete_flag='0' order by Name asc"
            End If
            ' Only three columns come back here (grid indexes 1 to 3), so only receivers that read
            ' nothing beyond ID, name and balance can use this branch.
            cmd = New SqlCommand(sql, con2)
            ' All three parameters are always added, even when the chosen SQL does not use them.
            ' If(C_ID, "") keeps a Nothing C_ID from producing a parameter with no value.
            cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
            cmd.Parameters.AddWithValue("@LookUp", T_LookUp.Text)
            cmd.Parameters.AddWithValue("@Code", T_Code.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt2 As DataTable = New DataTable()
            ' The connection is opened by hand because ExecuteNonQuery needs an open connection.
            ' Fill then leaves it open, so it is closed explicitly afterwards.
            con2.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt2)
            con2.Close()
            DG.DataSource = dt2
            DG.Columns(0).Width = 150
            ' A code of "0" shows the list without forwarding a single match. The client branch
            ' below follows the same rule and also skips the new-client form.
            If T_Code.Text <> "0" Then
                If DG.RowCount = 2 Then ' Direct Bind 
                    ' The handler reads SelectedRows(0) rather than its arguments, so it can be
                    ' called with Nothing. This relies on the single data row being selected after
                    ' binding.
                    DataGridView1_CellContentClick(Nothing, Nothing)
                End If
            End If
        ElseIf T_Receiver.Text = "Purchase Order" Or T_Receiver.Text = "Account Expense New" Or T_Receiver.Text = "Account Expense New Gen" Or T_Receiver.Text = "Account Expense New Helper" Or T_Receiver.Text = "Supplier Repair" Or T_Receiver.Text = "Transfer Supplier" Or T_Receiver.Text = "Supplier Credit Note" Or T_Receiver.Text = "PO" Or T_Receiver.Text = "PO Import" Or T_Receiver.Text = "SUPPLIER PROFILE" Or T_Receiver.Text = "SUPPLIER PMT" Or T_Receiver.Text = "SUPPLIER EXPENSE" Or T_Receiver.Text = "SUPPLIER STATEMENT" Or T_Receiver.Text = "SUPPLIER EXPENSE LOOKUP" Or T_Receiver.Text = "SUPPLIER EXPENSE REPORT" Or T_Receiver.Text = "SUPPLIER PO" Or T_Receiver.Text = "SUPPLIER ST" Or T_Receiver.Text = "SUPPLIER PO U" Or T_Receiver.Text = "Supplier Adjustment" Then
            ' Matches name, ID or mobile that contain the typed text. T_Code and C_ID are not
            ' used, so the code box shown for some of these receivers has no effect on the result.
            ' The characters % and _ typed by the user act as LIKE wildcards.
            sql = " select id as [SUPPLIER ID],Name,account_balance,MOF,Phone,mobile,email,address,Active_Date,remarks,type from Suppliers where (Name like N'%' + @LookUp + '%'  or ID like N'%' + @LookUp + '%' or MOBILE like N'%' + @LookUp + '%') and delete_flag='0' order by name asc"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@LookUp", T_LookUp.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As DataTable = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            With DG
                ' Grid index is query position plus one: 0 button, 1 ID, 2 Name and 3 balance.
                ' Indexes 4 to 10 hold MOF through remarks, and type at 11 stays visible.
                DG.Columns(0).Width = 110  '_supplier ID
                DG.Columns(1).Width = 150  '_Name
                DG.Columns(2).Width = 150  '_Account_balance
                DG.Columns(3).Width = 150  '_MOF
            End With
            DG.Columns(4).Visible = False '_phon
            DG.Columns(5).Visible = False '_mobile
            DG.Columns(6).Visible = False '_email
            DG.Columns(7).Visible = False '_address
            DG.Columns(8).Visible = False '_Active date
            DG.Columns(9).Visible = False '_remarks
            DG.Columns(10).Visible = False '_type
            ' RowCount 2 means one supplier plus the placeholder row.
            If (DG.RowCount = 2) Then ' Direct Bind 
                DataGridView1_CellContentClick(Nothing, Nothing)
            End If
        Else
            ' Reset for every client search. It becomes "1" below only when a code is typed.
            Magnetic_Card_Swipe = "0"
            ' Each filter below is ANDed onto delete_flag='0'. With C_ID, text and code all empty,
            ' this lists every client, with no ORDER BY.
            sql = " select ID as [CLIENT ID],Name ,Account_balance,mobile,email,address,Remarks,Fidelity_Discount,
                        code,Groups,Mobile2,Account_balance_Room,Club_Member,Room as [Room #],Nationality,MOF,Bday_Flag,
                    Bday_Date,Reset_Date from Clients where delete_flag='0' "
            If C_ID <> "" Then
                sql &= " And ID=@C_ID"
            End If
            If T_LookUp.Text <> "" Then
                sql &= " and (Name like N'%' + @LookUp + '%' or mobile like N'%' + @LookUp + '%' or mobile2 like N'%' + @LookUp + '%')  "
            End If
            If T_Code.Text <> "" Then
                sql &= " and  (code =@Code ) "
                Magnetic_Card_Swipe = "1"
            End If
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
            cmd.Parameters.AddWithValue("@LookUp", T_LookUp.Text)
            cmd.Parameters.AddWithValue("@Code", T_Code.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As DataTable = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ' Index 0 is the button column, 2 is Name and 3 is balance. Everything from mobile (4)
            ' to Reset_Date (19) is hidden, leaving button, ID, Name and balance visible.
            DG.Columns(0).Width = 150
            DG.Columns(2).Width = 320
            DG.Columns(3).Width = 150
            DG.Columns(4).Visible = False
            DG.Columns(5).Visible = False
            DG.Columns(6).Visible = False
            DG.Columns(7).Visible = False
            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(12).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(15).Visible = False
            DG.Columns(16).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(17).Visible = False
            DG.Columns(18).Visible = False
            DG.Columns("Reset_Date").Visible = False
            If T_Code.Text <> "0" Then
                ' RowCount 2 means one match plus the placeholder row, and that match is forwarded
                ' at once. RowCount 1 means nothing matched, and the new-client form opens
                ' instead.
                If DG.RowCount = 2 Then ' Direct Bind Magnetic card Swipe
                    DataGridView1_CellContentClick(Nothing, Nothing)
                ElseIf DG.RowCount = 1 Then
                    ' Create New client Option
                    Frm_Accounts_Client_New.Receiver = "New"
                    ' Digits-only text goes to the mobile field and anything else goes to the
                    ' name. All returns True for an empty string, so an empty box puts "" into the
                    ' mobile field.
                    If T_LookUp.Text.All(AddressOf Char.IsDigit) Then
                        Frm_Accounts_Client_New.T_Mobile.Text = T_LookUp.Text
                    Else
                        Frm_Accounts_Client_New.T_Name.Text = T_LookUp.Text
                    End If
                    ' The box is cleared after its text is copied, so the next search starts
                    ' empty. This branch does not close the lookup.
                    T_LookUp.Clear()
                    Frm_Accounts_Client_New.Text = "Accounts -> Client -> New"
                    Frm_Accounts_Client_New.L_Client_ID.Visible = False
                    Frm_Accounts_Client_New.B_Update.Enabled = False
                    Frm_Accounts_Client_New.B_Delete.Enabled = False
                    Frm_Accounts_Client_New.B_Save.Enabled = True
                    Frm_Accounts_Client_New.Show()
                End If
            End If
        End If
    End Sub
    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
    Private Sub T_Code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Code.KeyPress   ''''' Look Up
        ' Keys.Enter is 13, so both branches search only on Enter.
        If ConfigurationManager.AppSettings.Get("LookUp_Scan_Only") = "True" Then
            If e.KeyChar = ChrW(Keys.Enter) Then
                B_Search_Click(Nothing, Nothing)
            End If
        Else
            If (e.KeyChar = Chr(13)) Then
                B_Search_Click(Nothing, Nothing)
            End If
        End If
    End Sub
    Private Sub T_LookUp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_LookUp.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
        If (e.KeyChar = Chr(13)) Then
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub
    Private Sub Frm_LookUp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection()
        ' The local connection string is the first appSettings entry, so the order of entries in
        ' the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        ' con2 is used only by the "Helpers Operations Client Filter Cloud" search.
        con2 = New SqlConnection()
        con2.ConnectionString = "Server=tcp:clouddb.example,1433;Initial Catalog=<DATABASE_NAME>;Persist Security Info=False;User ID=<DB_USER>;Password=<DB_PASSWORD>;MultipleActiveResultSets=False;Encrypt=True;TrustServerCertificate=False;Connection Timeout=30"
        ' The Unknown Client button is offered only to "Operation New".
        If T_Receiver.Text = "Operation New" Then
            B_Unknow.Visible = True
        Else
            B_Unknow.Visible = False
        End If
        ' Supplier receivers hide the code box. "Purchase Order", "Account Expense New" and some
        ' others also search suppliers but keep it visible.
        If T_Receiver.Text = "SUPPLIER PROFILE" Or T_Receiver.Text = "PO" Or T_Receiver.Text = "SUPPLIER PMT" Or T_Receiver.Text = "SUPPLIER EXPENSE" Or T_Receiver.Text = "SUPPLIER STATEMENT" Or T_Receiver.Text = "SUPPLIER EXPENSE LOOKUP" Or T_Receiver.Text = "SUPPLIER EXPENSE REPORT" Or T_Receiver.Text = "SUPPLIER PO" Or T_Receiver.Text = "SUPPLIER ST" Or T_Receiver.Text = "SUPPLIER PO U" Or T_Receiver.Text = "Supplier Adjustment" Then
            T_Code.Visible = False
            L_Code.Visible = False
        Else
            T_Code.Visible = True
            L_Code.Visible = True
        End If
        ' "Code" in the Lookup Focus setting puts the code box first in tab order and focuses it.
        ' Any other value favours the name/mobile box.
        If ConfigurationManager.AppSettings.Get("Lookup Focus") = "Code" Then
            T_Code.TabIndex = "0"
            T_LookUp.TabIndex = "1"
            T_Code.Focus()
        Else
            T_Code.TabIndex = "1"
            T_LookUp.TabIndex = "0"
            T_LookUp.Focus()
        End If
        ' Keeps the lookup above the calling screen. B_New_Click turns this off before opening the
        ' new-record form.
        Me.TopMost = True
        ' With scan-only on, the appointment lookup hides the code box, so no code can be typed
        ' there.
        If (ConfigurationManager.AppSettings.Get("LookUp_Scan_Only") = "True" And T_Receiver.Text = "APT") Then
            T_Code.Visible = False
            L_Code.Visible = False
        End If

    End Sub
    Private Sub B_Unknow_Click(sender As Object, e As EventArgs) Handles B_Unknow.Click
        If T_Receiver.Text = "Operation New" Then
            Frm_Operations_New.T_Client_Name.Text = ""
            ' C_ID "0" with an empty name is what Frm_Operations_New receives for an unknown
            ' client.
            Frm_Operations_New.C_ID = "0"
            Me.Close()
        End If
    End Sub
    Private Sub T_Code_TextChanged(sender As Object, e As EventArgs) Handles T_Code.TextChanged

    End Sub

    ''' <summary>
    ''' Init must run before Start_Capture, which does nothing while Capturer is Nothing.
    ''' </summary>
    Private Sub B_Finger_Print_Click(sender As Object, e As EventArgs)
        Try
            L_Finger_Print.Visible = True
            Init()
            Start_Capture()
        Catch
        End Try
    End Sub
    Private Sub Init()
        Try
            Capturer = New DPFP.Capture.Capture
            Enroller = New DPFP.Processing.Enrollment
            Verificator = New DPFP.Verification.Verification
            If Not Capturer Is Nothing Then
                ' Routes reader callbacks to this form's OnComplete and related members.
                Capturer.EventHandler = Me
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Start_Capture()
        Try
            If Not Capturer Is Nothing Then
                Capturer.StartCapture()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Sub Stop_Capture()
        Try
            If Not Capturer Is Nothing Then
                Capturer.StopCapture()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub DrawPicture(ByVal bitmap As Bitmap)
        ' Scales the sample image to the picture box size.
        PictureBox1.Image = New Bitmap(bitmap, PictureBox1.Size)
    End Sub
    Protected Function ConvertSampleToBitmap(ByVal Sample As DPFP.Sample) As Bitmap
        Dim converter As New DPFP.Capture.SampleConversion()
        Dim bitmap As Bitmap = Nothing
        ' ConvertToPicture fills bitmap through its ByRef argument.
        converter.ConvertToPicture(Sample, bitmap)
        Return bitmap
    End Function
    ''' <summary>
    ''' Compares one captured sample against the stored print of every non-deleted client in turn.
    ''' The first match sets C_ID and runs a client search. The time taken grows with the number of
    ''' stored prints.
    ''' </summary>
    Private Sub Process_Login(ByVal Sample As DPFP.Sample)
        DrawPicture(ConvertSampleToBitmap(Sample))
        ' This is Nothing unless the reader reports Good quality. In that case nothing else
        ' happens and no message is shown.
        Dim features As DPFP.FeatureSet = ExtractFeatures(Sample, DPFP.Processing.DataPurpose.Verification)
        If Not features Is Nothing Then
            Dim result As DPFP.Verification.Verification.Result = New DPFP.Verification.Verification.Result
            Me.Invoke(New FunctionCall(Sub()
                                           sql = "select ThumbImp,ID from Clients where delete_Flag='0' ;"
                                       End Sub))
            cmd = New SqlCommand(sql, con)
            Dim dr As SqlDataReader
            con.Open()
            dr = cmd.ExecuteReader()
            If (dr.HasRows) Then
                ' An error while reading or verifying ends the loop without a message and falls
                ' through to "Finger Print not found.".
                Try
                    While (dr.Read())
                        If Not (dr.IsDBNull(0)) Then
                            Template = New DPFP.Template(dr.GetStream(0))
                            Verificator.Verify(features, Template, result)

                            If result.Verified Then
                                Me.Invoke(New FunctionCall(Sub()
                                                               ' Invoke blocks until the delegate returns, so dr is
                                                               ' still open here. GetDecimal must come before
                                                               ' con.Close, because closing the connection also
                                                               ' closes the reader. A decimal ID such as 1250
                                                               ' becomes "1250" in C_ID.
                                                               C_ID = dr.GetDecimal(1)
                                                               con.Close()
                                                               B_Search_Click(Nothing, Nothing)
                                                           End Sub))
                                ' Leaves before the "not found" message below.
                                Exit Sub
                            Else
                                ' C_ID is cleared on every non-matching template, so a scan with
                                ' no match leaves it empty.
                                C_ID = ""
                            End If

                        End If
                    End While
                Catch
                End Try
            Else
                ' With no rows, this message and "Finger Print not found." below are both shown.
                Cls_Other_Functions.LocalizedMsgBox("No rows found.")
                con.Close()
            End If
            dr.Close()
            Cls_Other_Functions.LocalizedMsgBox("Finger Print not found.")
            con.Close()
        End If
    End Sub
    Private Function ExtractFeatures(ByVal Sample As DPFP.Sample, ByVal Purpose As DPFP.Processing.DataPurpose) As DPFP.FeatureSet
        Dim DataExtractor As DPFP.Processing.FeatureExtraction = New DPFP.Processing.FeatureExtraction()
        Dim feedback As DPFP.Capture.CaptureFeedback = DPFP.Capture.CaptureFeedback.None
        Dim features As DPFP.FeatureSet = New DPFP.FeatureSet()
        DataExtractor.CreateFeatureSet(Sample, Purpose, feedback, features)
        ' Only Good feedback yields a feature set. Any other feedback returns Nothing.
        If (feedback = DPFP.Capture.CaptureFeedback.Good) Then
            Return features
        Else
            Return Nothing
        End If
    End Function

    Sub OnComplete(Capture As Object, ReaderSerialNumber As String, Sample As DPFP.Sample) Implements DPFP.Capture.EventHandler.OnComplete
        Process_Login(Sample)
    End Sub
    Sub OnFingerGone(Capture As Object, ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnFingerGone
    End Sub
    Sub OnFingerTouch(Capture As Object, ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnFingerTouch
    End Sub
    Sub OnReaderConnect(Capture As Object, ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnReaderConnect
    End Sub
    Sub OnReaderDisconnect(Capture As Object, ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnReaderDisconnect
    End Sub
    Private Sub T_LookUp_TextChanged(sender As Object, e As EventArgs) Handles T_LookUp.TextChanged

    End Sub
    Sub OnSampleQuality(Capture As Object, ReaderSerialNumber As String, CaptureFeedback As DPFP.Capture.CaptureFeedback) Implements DPFP.Capture.EventHandler.OnSampleQuality

    End Sub
    Private Sub Frm_LookUp_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stops the reader so no callback arrives for a closed form. A failure here shows an error
        ' box.
        Stop_Capture()
    End Sub

    Private Sub T_Code_KeyDown(sender As Object, e As KeyEventArgs) Handles T_Code.KeyDown

    End Sub
End Class
