''' <summary>
''' The popup shown while the mouse rests on an appointment in Frm_Appointments_Manager
''' (AppointmentFlyoutShowing puts it in e.Control): the ApptFlyout data as plain labels.
''' </summary>
Public Class Frm_Appointment_Flyout

    Public Sub New(flyoutData As ApptFlyout)
        InitializeComponent()
        L_Client.Text = flyoutData.ClientName
        L_Start_Date.Text = flyoutData.StartDate
        L_End_Date.Text = flyoutData.EndDate
        L_Room.Text = flyoutData.Room
        L_CheckIn_Date.Text = flyoutData.CheckInDate
        L_CheckOut_Date.Text = flyoutData.CheckOutDate
        ' Services come one per line, each ending with a line break.
        L_Services.Text = If(flyoutData.Services, String.Empty).TrimEnd()
        L_Client_Remarks.Text = flyoutData.ClientRemarks
        L_App_Remarks.Text = flyoutData.ApptRemarks
    End Sub

End Class
