Imports System.Drawing
Imports System.Windows.Forms

Public Class ControlCustomizer

    ' Method to open a color dialog and return the chosen font color
    Public Shared Function ChooseFontColor(currentColor As Color) As Color
        Using colorDialog As New ColorDialog()
            ' Set the initial color
            colorDialog.Color = currentColor
            If colorDialog.ShowDialog() = DialogResult.OK Then
                Return colorDialog.Color
            End If
        End Using
        ' A cancelled dialog hands back the input unchanged, so callers can assign the result
        ' without checking.
        Return currentColor ' Return the original color if dialog was canceled
    End Function

    ' Method to open a color dialog and return the chosen background color (nullable)
    Public Shared Function ChooseBackgroundColor(currentColor As Color?) As Color?
        Using colorDialog As New ColorDialog()
            ' With no current colour, the dialog opens on its own default colour.
            If currentColor.HasValue Then
                colorDialog.Color = currentColor.Value
            End If

            If colorDialog.ShowDialog() = DialogResult.OK Then
                Return colorDialog.Color
            End If
        End Using
        ' A cancelled dialog returns the input as given, so Nothing stays Nothing and the
        ' background is left unset.
        Return currentColor ' Return the original color if dialog was canceled
    End Function

    ' Method to initiate customization for specific control types
    Public Shared Sub ApplyCustomization(form As Form, controlType As Type, fontName As String, fontSize As Single, fontStyle As FontStyle, fontColor As Color, Optional backgroundColor As Color? = Nothing)
        CustomizeAllControls(form, controlType, fontName, fontSize, fontStyle, fontColor, backgroundColor)
    End Sub

    ' Recursive method to apply customization to all controls of a specific type in a form
    Private Shared Sub CustomizeAllControls(ctrl As Control, controlType As Type, fontName As String, fontSize As Single, fontStyle As FontStyle, fontColor As Color, Optional backgroundColor As Color? = Nothing)
        ' Only an exact type match is styled. Classes derived from the requested type are skipped,
        ' and the form itself is tested too.
        If ctrl.GetType() Is controlType Then
            ' Apply customization to the control
            CustomizeControl(ctrl, fontName, fontSize, fontStyle, fontColor, backgroundColor)
        End If

        ' Recursively check child controls
        For Each childControl As Control In ctrl.Controls
            ' This walks every nesting level, so controls inside panels and group boxes are
            ' reached.
            CustomizeAllControls(childControl, controlType, fontName, fontSize, fontStyle, fontColor, backgroundColor)
        Next
    End Sub

    ' Method to apply customization to the given control
    Public Shared Sub CustomizeControl(ctrl As Control, fontName As String, fontSize As Single, fontStyle As FontStyle, fontColor As Color, Optional backgroundColor As Color? = Nothing)
        ' Font rejects a size of zero or less, so such sizes fall back to 10 points.
        If fontSize > 0 Then
            ctrl.Font = New Font(fontName, fontSize, fontStyle)

        Else
            ' Ensure the control uses a clear font with default size
            ctrl.Font = New Font(fontName, 10, fontStyle)

        End If
        ' Controls named with this prefix still get the font above but keep their own colours.
        ' Moving this check up would leave their font unstyled.
        If ctrl.Name.StartsWith("BP_") Then Return
        ' Set the font color
        ctrl.ForeColor = fontColor

        ' Set the background color if provided
        If backgroundColor.HasValue Then
            ' When the background is Nothing, the existing background is kept.
            ctrl.BackColor = backgroundColor.Value
        End If
    End Sub
    Public Shared Sub LayoutConfigFromMain(ByVal form As Form)
        SizeGridColumnsAfterBinding(form)
        Dim fontStyleBts_CB As FontStyle = FontStyle.Regular
        Dim fontStyleL_RB As FontStyle = FontStyle.Regular
        Dim fontStyleT As FontStyle = FontStyle.Regular
        Dim fontStyeM As FontStyle = FontStyle.Regular

        ' Only this field gates the block. When it is empty, neither the form nor its controls are
        ' restyled.
        If Frm_Main.Bts_CB_Bold <> "" Then

            ' A flag counts as on only when it is "1" after trimming. Both flags on combine as
            ' Bold Or Italic.
            If Frm_Main.Bts_CB_Bold.Trim = "1" Then fontStyleBts_CB = fontStyleBts_CB Or FontStyle.Bold
            If Frm_Main.Bts_CB_Italic.Trim = "1" Then fontStyleBts_CB = fontStyleBts_CB Or FontStyle.Italic

            If Frm_Main.L_RB_Bold.Trim = "1" Then fontStyleL_RB = fontStyleL_RB Or FontStyle.Bold
            If Frm_Main.L_RB_Italic.Trim = "1" Then fontStyleL_RB = fontStyleL_RB Or FontStyle.Italic

            If Frm_Main.T_Bold.Trim = "1" Then fontStyleT = fontStyleT Or FontStyle.Bold
            If Frm_Main.T_Italic.Trim = "1" Then fontStyleT = fontStyleT Or FontStyle.Italic
            If Frm_Main.M_Bold.Trim = "1" Then fontStyeM = fontStyeM Or FontStyle.Bold
            If Frm_Main.M_Italic.Trim = "1" Then fontStyeM = fontStyeM Or FontStyle.Italic

            ' Colours are held as hex without the '#', for example "FF0000" becomes "#FF0000",
            ' which is red. Buttons and check boxes share one setting group.
            ApplyCustomization(form, GetType(Button), Frm_Main.Bts_CB_Font, Convert.ToSingle(Frm_Main.Bts_CB_Font_Size), fontStyleBts_CB, System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.Bts_CB_ForeColor), System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.Bts_CB_BackColor))
            ApplyCustomization(form, GetType(CheckBox), Frm_Main.Bts_CB_Font, Convert.ToSingle(Frm_Main.Bts_CB_Font_Size), fontStyleBts_CB, System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.Bts_CB_ForeColor), System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.Bts_CB_BackColor))

            ' Labels and option buttons share the second group, and text boxes and drop-down lists
            ' share the third.
            ApplyCustomization(form, GetType(Label), Frm_Main.L_RB_Font, Convert.ToSingle(Frm_Main.L_RB_Font_Size), fontStyleL_RB, System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.L_RB_ForeColor), System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.L_RB_BackColor))
            ApplyCustomization(form, GetType(RadioButton), Frm_Main.L_RB_Font, Convert.ToSingle(Frm_Main.L_RB_Font_Size), fontStyleL_RB, System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.L_RB_ForeColor), System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.L_RB_BackColor))

            ApplyCustomization(form, GetType(TextBox), Frm_Main.T_Font, Convert.ToSingle(Frm_Main.T_Font_Size), fontStyleT, System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.T_ForeColor), System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.T_BackColor))
            ApplyCustomization(form, GetType(ComboBox), Frm_Main.T_Font, Convert.ToSingle(Frm_Main.T_Font_Size), fontStyleT, System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.T_ForeColor), System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.T_BackColor))

            ApplyCustomization(form, GetType(MenuStrip), Frm_Main.M_Font, Convert.ToSingle(Frm_Main.M_Font_Size), fontStyeM, System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.M_ForeColor), System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.M_BackColor))

            form.BackColor = System.Drawing.ColorTranslator.FromHtml("#" & Frm_Main.Frm_BackColor)

        End If
    End Sub
    ' Mono's DataGridView fails to bind a data source (ArgumentOutOfRangeException) when its columns size
    ' by their cells while it offers a new row, so such grids size their columns once binding is complete.
    Private Shared Sub SizeGridColumnsAfterBinding(ByVal ctrl As Control)
        For Each child As Control In ctrl.Controls
            Dim grid = TryCast(child, DataGridView)
            If grid IsNot Nothing AndAlso grid.AutoSizeColumnsMode <> DataGridViewAutoSizeColumnsMode.None AndAlso grid.AutoSizeColumnsMode <> DataGridViewAutoSizeColumnsMode.Fill AndAlso grid.AutoSizeColumnsMode <> DataGridViewAutoSizeColumnsMode.ColumnHeader Then
                Dim mode = grid.AutoSizeColumnsMode
                grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
                AddHandler grid.DataBindingComplete, Sub() grid.AutoResizeColumns(mode)
            End If
            SizeGridColumnsAfterBinding(child)
        Next
    End Sub

End Class
