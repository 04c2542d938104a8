''' <summary>
''' Holds one appointment's details as public string fields, with dates kept as text and never
''' parsed or validated.
''' </summary>
Public Class ApptFlyout
    Public ClientName As String
    Public StartDate As String
    Public EndDate As String
    Public Room As String
    Public ClientRemarks As String
    Public Services As String
    Public ApptRemarks As String
    Public CheckInDate As String
    Public CheckOutDate As String
End Class
