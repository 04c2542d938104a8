' Lets the user choose whether each of six service columns shows text or an image, and stores
' those choices in Setup_Services_Columns. On load the form reads the first row of that table and
' sets each Text/Image radio pair from it. If the table is empty, it marks that the next save must
' insert instead of update. Each radio change reruns RB_Check, which rebuilds Col1 to Col6. The
' save button then writes those six values through the shared connection and closes the form.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Setup_Services_Columns_Management

    Public Service_ID As String
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    ''' <summary>
    ''' Set to "1" only when the load query returns no rows; Button3_Click reads it to choose
    ''' between INSERT and UPDATE.
    ''' </summary>
    Dim Empty_Table As String

    ''' <summary>
    ''' Col1 to Col6 hold "Image" or "Text" until saved; only RB_Check assigns them, through the
    ''' CheckedChanged handlers, which also fire when Load changes a button's state.
    ''' </summary>
    Dim Col1 As String
    Dim Col2 As String
    Dim Col3 As String
    Dim Col4 As String
    Dim Col5 As String
    Dim Col6 As String

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Frm_Setup_Services_Columns_Management_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Takes the first appSettings entry by position, so the order of keys in the config file
        ' decides which connection string is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)


        sql = "Select Col1,Col2,Col3,Col4,Col5,Col6 From Setup_Services_Columns"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt)
        con.Close()
        ' Only row 0 is read even if the table holds more rows; with no rows, the radio buttons
        ' keep their designer state.
        If Dt.Rows.Count = 0 Then
            Empty_Table = "1"
        Else


            ' Anything other than exactly "Text" after trimming selects Image: "Text  " gives
            ' Text, while "text" or a DBNull (empty string) gives Image under the default binary
            ' comparison.
            If Dt.Rows(0).ItemArray(0).ToString.Trim = "Text" Then
                RB_Image1.Checked = False
                RB_Text1.Checked = True
            Else
                RB_Text1.Checked = False
                RB_Image1.Checked = True
            End If

            If Dt.Rows(0).ItemArray(1).ToString.Trim = "Text" Then
                RB_Image2.Checked = False
                RB_Text2.Checked = True
            Else
                RB_Text2.Checked = False
                RB_Image2.Checked = True
            End If

            If Dt.Rows(0).ItemArray(2).ToString.Trim = "Text" Then
                RB_Image3.Checked = False
                RB_Text3.Checked = True
            Else
                RB_Text3.Checked = False
                RB_Image3.Checked = True
            End If

            If Dt.Rows(0).ItemArray(3).ToString.Trim = "Text" Then
                RB_Image4.Checked = False
                RB_Text4.Checked = True
            Else
                RB_Text4.Checked = False
                RB_Image4.Checked = True
            End If

            If Dt.Rows(0).ItemArray(4).ToString.Trim = "Text" Then
                RB_Image5.Checked = False
                RB_Text5.Checked = True
            Else
                RB_Text5.Checked = False
                RB_Image5.Checked = True
            End If

            If Dt.Rows(0).ItemArray(5).ToString.Trim = "Text" Then
                RB_Image6.Checked = False
                RB_Text6.Checked = True
            Else
                RB_Text6.Checked = False
                RB_Image6.Checked = True
            End If

        End If


    End Sub


    ''' <summary>
    ''' Recomputes all six values together from the Image buttons alone, so any pair where Image is
    ''' unchecked, including a pair with neither button checked, yields "Text".
    ''' </summary>
    Sub RB_Check()
        If RB_Image1.Checked = True Then
            Col1 = "Image"
        Else
            Col1 = "Text"
        End If

        If RB_Image2.Checked = True Then
            Col2 = "Image"
        Else
            Col2 = "Text"
        End If

        If RB_Image3.Checked = True Then
            Col3 = "Image"
        Else
            Col3 = "Text"
        End If

        If RB_Image4.Checked = True Then
            Col4 = "Image"
        Else
            Col4 = "Text"
        End If

        If RB_Image5.Checked = True Then
            Col5 = "Image"
        Else
            Col5 = "Text"
        End If

        If RB_Image6.Checked = True Then
            Col6 = "Image"
        Else
            Col6 = "Text"
        End If

    End Sub


    ''' <summary>
    ''' All twelve handlers only call RB_Check; switching one pair raises two events, and both
    ''' produce the same six values.
    ''' </summary>
    Private Sub RB_Text1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Text1.CheckedChanged
        RB_Check()
    End Sub

    Private Sub RB_Image1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Image1.CheckedChanged
        RB_Check()
    End Sub

    Private Sub RB_Text2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Text2.CheckedChanged
        RB_Check()
    End Sub

    Private Sub RB_Image2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Image2.CheckedChanged
        RB_Check()
    End Sub

    Private Sub RB_Text3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Text3.CheckedChanged
        RB_Check()
    End Sub

    Private Sub RB_Image3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Image3.CheckedChanged
        RB_Check()
    End Sub

    Private Sub RB_Text4_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Text4.CheckedChanged
        RB_Check()
    End Sub

    Private Sub RB_Image4_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Image4.CheckedChanged
        RB_Check()
    End Sub

    Private Sub RB_Text5_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Text5.CheckedChanged
        RB_Check()
    End Sub

    Private Sub RB_Image5_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Image5.CheckedChanged
        RB_Check()
    End Sub

    Private Sub RB_Text6_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Text6.CheckedChanged
        RB_Check()
    End Sub

    Private Sub RB_Image6_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Image6.CheckedChanged
        RB_Check()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The UPDATE has no WHERE clause, so it writes the same six values into every row of the
        ' table.
        If Empty_Table = "1" Then
            sql = "Insert into Setup_Services_Columns (Col1,Col2,Col3,Col4,Col5,Col6) values (@Col1,@Col2,@Col3,@Col4,@Col5,@Col6)"
        Else
            sql = " Update Setup_Services_Columns set Col1=@Col1,Col2=@Col2,Col3=@Col3,Col4=@Col4,Col5=@Col5,Col6=@Col6"
        End If
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Col1", Col1)
        cmd.Parameters.AddWithValue("@Col2", Col2)
        cmd.Parameters.AddWithValue("@Col3", Col3)
        cmd.Parameters.AddWithValue("@Col4", Col4)
        cmd.Parameters.AddWithValue("@Col5", Col5)
        cmd.Parameters.AddWithValue("@Col6", Col6)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' The form closes right after saving, so Empty_Table is never reused; reopening the form
        ' reloads it from the table.
        Cls_Other_Functions.LocalizedMsgBox("Updated Successfully")
        Me.Close()


    End Sub

End Class
