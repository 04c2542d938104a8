''' <summary>
''' Parses text such as "255,10,20,30" into a Color by cutting it at its three commas into alpha,
''' red, green and blue.
''' </summary>
Public Class fn_Get_Color
    Public Shared Function Get_Color(ByVal Color_Strings As String) As Color
        Dim A, R, G, B As String
        Dim s As String = Color_Strings
        Dim f1, f2, f3 As Integer
        ' Each search starts past the previous comma plus one character, so every part needs at
        ' least one character; "255,10,20,30" gives f1=3, f2=6, f3=9.
        f1 = Color_Strings.IndexOfAny(",", 1)
        f2 = Color_Strings.IndexOfAny(",", f1 + 2)
        f3 = Color_Strings.IndexOfAny(",", f2 + 2)
        A = Color_Strings.Substring(0, f1)
        R = Color_Strings.Substring(f1 + 1, f2 - f1 - 1)
        G = Color_Strings.Substring(f2 + 1, f3 - f2 - 1)
        B = Color_Strings.Substring(f3 + 1, Len(Color_Strings) - f3 - 1)
        ' The four strings are converted to Integer here, and each must lie in 0 to 255.
        Return Color.FromArgb(A, R, G, B)
    End Function
End Class
