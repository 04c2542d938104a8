' Declares the dashboard form's controls and a few private fields for SQL Server access, as
' members of one partial form class. Every control field is declared WithEvents, so any method of
' the class can bind to that control's events through a Handles clause, and assigning a new
' control to the field moves those bindings to it. The SqlClient import lets the fields at the end
' name SqlConnection, SqlCommand and SqlDataAdapter without qualification. Because those fields
' sit at class level rather than inside a method, every method of the form shares one connection,
' one command, one adapter and one SQL string per form instance.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Frm_Dashboard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As Panel
    Friend WithEvents B4 As Button
    Friend WithEvents B3 As Button
    Friend WithEvents B2 As Button
    Friend WithEvents B5 As Button
    ''' <summary>
    ''' TC_Main holds the five tab pages declared next; which one is visible follows the
    ''' TabControl's SelectedIndex or SelectedTab, so code that switches views goes through this
    ''' control.
    ''' </summary>
    Friend WithEvents TC_Main As TabControl
    Friend WithEvents TD1 As TabPage
    Friend WithEvents TD2 As TabPage
    Friend WithEvents TD3 As TabPage
    Friend WithEvents TD4 As TabPage
    Friend WithEvents TD5 As TabPage
    ''' <summary>
    ''' TextBox.Text is always a String, so any figure read back from these boxes has to be parsed
    ''' before it is added or compared as a number.
    ''' </summary>
    Friend WithEvents T_Revenue_Percentage As TextBox
    Friend WithEvents T_Revenues As TextBox
    Friend WithEvents T_Total_Cost As TextBox
    Friend WithEvents T_Sales_After_Returns As TextBox
    Friend WithEvents T_Total_Returns As TextBox
    Friend WithEvents T_Sales_Discounts As TextBox
    Friend WithEvents T_Sales_Gross_Sales As TextBox
    Friend WithEvents Label15 As Label
    ''' <summary>
    ''' The two pickers give the ends of a date span; a DateTimePicker's Value carries a time of day
    ''' as well as a date, so comparing it with date-only values can drop or keep a boundary day
    ''' depending on that time.
    ''' </summary>
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents z As DataSet1TableAdapters.Z_ImagesTableAdapter
    Friend WithEvents B_Sales As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Label11 As Label
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Label14 As Label
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Label17 As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents CR_Stats_Sales1 As CR_Stats_Sales
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents Button2 As Button
    Friend WithEvents RB3 As RadioButton
    Friend WithEvents RB2 As RadioButton
    Friend WithEvents RB1 As RadioButton
    Friend WithEvents B6 As Button
    Friend WithEvents B1 As Button
    ''' <summary>
    ''' The chart type is written fully qualified because its namespace is not imported here, and it
    ''' only resolves when the project references the Windows Forms DataVisualization assembly.
    ''' </summary>
    Friend WithEvents Chart_Sales As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Panel39 As Panel
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Panel38 As Panel
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Panel40 As Panel
    Friend WithEvents Label22 As Label
    Friend WithEvents Panel37 As Panel
    Friend WithEvents Label16 As Label
    Friend WithEvents Panel32 As Panel
    Friend WithEvents T_Total_LBP_Cheques As TextBox
    Friend WithEvents Panel29 As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents Panel43 As Panel
    Friend WithEvents L_Secondary_B As Label
    Friend WithEvents Panel34 As Panel
    Friend WithEvents L_Secondary_A As Label
    Friend WithEvents Panel44 As Panel
    Friend WithEvents Label23 As Label
    Friend WithEvents Panel27 As Panel
    Friend WithEvents T_C_CR As TextBox
    Friend WithEvents Panel74 As Panel
    Friend WithEvents Label57 As Label
    Friend WithEvents Panel42 As Panel
    Friend WithEvents L_Net_Revenue As Label
    Friend WithEvents Panel46 As Panel
    Friend WithEvents T_Net_Revenue As TextBox
    Friend WithEvents Panel52 As Panel
    Friend WithEvents L_Net_Cash As Label
    Friend WithEvents Panel54 As Panel
    Friend WithEvents T_Net_Cash As TextBox
    Friend WithEvents P2_Money_Transfers As Panel
    Friend WithEvents Label30 As Label
    Friend WithEvents P1_Money_Transfers As Panel
    Friend WithEvents T_Money_Transfers As TextBox
    Friend WithEvents Panel58 As Panel
    Friend WithEvents Label29 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Panel60 As Panel
    Friend WithEvents Label36 As Label
    Friend WithEvents Panel66 As Panel
    Friend WithEvents L_Secondary_C As Label
    Friend WithEvents Panel67 As Panel
    Friend WithEvents Label40 As Label
    Friend WithEvents Panel68 As Panel
    Friend WithEvents T_C_PMT_LBP_Cheques As TextBox
    Friend WithEvents Panel69 As Panel
    Friend WithEvents T_C_PMT_LBP_Cash As TextBox
    Friend WithEvents Panel70 As Panel
    Friend WithEvents Label41 As Label
    Friend WithEvents Panel71 As Panel
    Friend WithEvents L_Main_C As Label
    Friend WithEvents Panel72 As Panel
    Friend WithEvents T_C_PMT_USD_Cheques As TextBox
    Friend WithEvents Panel73 As Panel
    Friend WithEvents T_C_PMT_USD_Cash As TextBox
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Warehouse As ComboBox
    Friend WithEvents Panel87 As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents Panel88 As Panel
    Friend WithEvents T_Total_Tax As TextBox
    Friend WithEvents Button7 As Button
    Friend WithEvents B_More_Details As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button

    ''' <summary>
    ''' Dim at class level makes these private instance fields, so an object created or opened in
    ''' one method stays reachable from every other method of the form until it is closed or
    ''' replaced.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' One As clause covers both names, so Total_RV and Total_PV are both String; adding two such
    ''' values with + concatenates instead of summing, for example "10" + "5" gives "105", so they
    ''' need converting before arithmetic.
    ''' </summary>
    Dim Total_RV, Total_PV As String
    ''' <summary>
    ''' Total_Expenses is also a String, so the same conversion applies before it takes part in any
    ''' calculation.
    ''' </summary>
    Dim Total_Expenses As String
    Dim B As String
End Class
