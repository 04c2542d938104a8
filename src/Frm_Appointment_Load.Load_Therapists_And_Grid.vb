' Fills twenty therapist header boxes for the date in DTP_1, then makes sure appointment loader
' rows exist for that date before showing the details. B_Load_Click reads the column setup and
' calls Load_Grid only when a setup row is found. Both methods reuse the shared sql, cmd, adp and
' con fields and read results through the DG_TEMP grid.
Imports System.Data.SqlClient
Imports System.Configuration

Partial Public Class Frm_Appointment_Load
    Inherits System.Windows.Forms.Form

    Public Sub B_Load_Click(sender As Object, e As EventArgs) Handles B_Load.Click
        ' Joins setup_Therapists twenty times, once per ColN, so a setup row appears only if all
        ' twenty columns match a therapist id. BETWEEN includes both start_date and end_date.
        sql = " select st1.Therapist,St2.Therapist,st3.Therapist,St4.Therapist,st5.Therapist,St6.Therapist," & _
               "st7.Therapist,St8.Therapist,st9.Therapist,St10.Therapist, " & _
               " St11.Therapist,St12.Therapist,St13.Therapist,St14.Therapist,St15.Therapist, " & _
               " St16.Therapist,St17.Therapist,St18.Therapist,St19.Therapist,St20.Therapist from rt_appointment_columns rt, setup_Therapists ST1,setup_Therapists ST2,setup_Therapists ST3,setup_Therapists ST4,setup_Therapists ST5,setup_Therapists ST6, " & _
                "setup_Therapists ST7,setup_Therapists ST8,setup_Therapists ST9,setup_Therapists ST10, " & _
                " setup_Therapists ST11,setup_Therapists ST12,setup_Therapists ST13,setup_Therapists ST14,setup_Therapists ST15, " & _
                " setup_Therapists ST16,setup_Therapists ST17,setup_Therapists ST18,setup_Therapists ST19,setup_Therapists ST20 " & _
                " where st1.id=rt.Col1 and  st2.id=rt.Col2 and  st3.id=rt.Col3 and  st4.id=rt.Col4 and  st5.id=rt.Col5 and  " & _
                " st6.id=rt.Col6 and  st7.id=rt.Col7 and  st8.id=rt.Col8 and  st9.id=rt.Col9 and  st10.id=rt.Col10  and " & _
                "st11.id=rt.Col11 and st12.id=rt.Col12 and st13.id=rt.Col13 and st14.id=rt.Col14 and st15.id=rt.Col15  and " & _
                   "st16.id=rt.Col16 and st17.id=rt.Col17 and st18.id=rt.Col18 and st19.id=rt.Col19 and st20.id=rt.Col20  and @Date between start_date and end_date"
        cmd = New SqlCommand(sql, con)
        ' The date goes in as the picker's text, so SQL Server must be able to convert that text
        ' to a date.
        cmd.Parameters.AddWithValue("@Date", DTP_1.Text)
        adp = New SqlDataAdapter(cmd)
        Dim DT_TEMP As New DataTable
        ' The shared connection is closed in Finally even on error, so Load_Grid can open it
        ' again.
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_TEMP)
        Finally
            con.Close()
        End Try
        ' Values are read back through the grid's cells as (column, row), so the grid must have
        ' columns generated from the table.
        DG_TEMP.DataSource = DT_TEMP
        ' The select list order st1..st20 maps to T_DOC1..T_DOC20, so reordering the query shifts
        ' the headers. Only the first row is read. A date with no column setup returns no row and
        ' is not shown.
        If DT_TEMP.Rows.Count = 0 Then Exit Sub
        T_DOC1.Text = DG_TEMP.Item(0, 0).Value.ToString
        T_DOC2.Text = DG_TEMP.Item(1, 0).Value.ToString
        T_DOC3.Text = DG_TEMP.Item(2, 0).Value.ToString
        T_DOC4.Text = DG_TEMP.Item(3, 0).Value.ToString
        T_DOC5.Text = DG_TEMP.Item(4, 0).Value.ToString
        T_DOC6.Text = DG_TEMP.Item(5, 0).Value.ToString
        T_DOC7.Text = DG_TEMP.Item(6, 0).Value.ToString
        T_DOC8.Text = DG_TEMP.Item(7, 0).Value.ToString
        T_DOC9.Text = DG_TEMP.Item(8, 0).Value.ToString
        T_DOC10.Text = DG_TEMP.Item(9, 0).Value.ToString
        T_DOC11.Text = DG_TEMP.Item(10, 0).Value.ToString
        T_DOC12.Text = DG_TEMP.Item(11, 0).Value.ToString
        T_DOC13.Text = DG_TEMP.Item(12, 0).Value.ToString
        T_DOC14.Text = DG_TEMP.Item(13, 0).Value.ToString
        T_DOC15.Text = DG_TEMP.Item(14, 0).Value.ToString
        T_DOC16.Text = DG_TEMP.Item(15, 0).Value.ToString
        T_DOC17.Text = DG_TEMP.Item(16, 0).Value.ToString
        T_DOC18.Text = DG_TEMP.Item(17, 0).Value.ToString
        T_DOC19.Text = DG_TEMP.Item(18, 0).Value.ToString
        T_DOC20.Text = DG_TEMP.Item(19, 0).Value.ToString
        ' Reached only when a setup row exists, after the headers are filled.
        Load_Grid()
    End Sub

    Public Sub Load_Grid()

        ' Counts only unarchived rows for the exact entry date.
        sql = "Select count(id) from appointment_Loader where entry_date =@Date and archive ='0'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Date", DTP_1.Text)
        adp = New SqlDataAdapter(cmd)
        Dim DT_TEMP As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_TEMP)
        Finally
            con.Close()
        End Try
        DG_TEMP.DataSource = DT_TEMP
        ' A count of 0 means the date has no loader rows yet, so they are created before loading.
        ' A count of 12 goes straight to Load_Details.
        If DG_TEMP.Item(0, 0).Value = 0 Then
            ' Stores the picker date in the shared Entry_Date field before either create routine
            ' runs.
            Entry_Date = DTP_1.Text
            ' Only the exact setting "5" picks the five-unit variant. Any other value, or a
            ' missing key, uses the default.
            If ConfigurationManager.AppSettings.Get("Appointment Units") = "5" Then
                Create_Appointment_Loader_5()
            Else
                Create_Appointment_Loader()
            End If

            Load_Details()
        Else
            Load_Details()

        End If
    End Sub

End Class
