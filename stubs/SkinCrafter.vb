' Stand-in for DMSoft.SkinCrafter, a commercial skinning library (a renderer) that can't be had
' here. It keeps the properties the designer sets, draws no skin and checks no licence key.
Namespace Global.DMSoft

    Public Class SkinCrafter
        Public Property Company As String
        Public Property Email As String
        Public Property InitializeDecoration As Boolean
        Public Property LicenKey As String
        Public Property RegName As String
        Public Property SkinFile As String
    End Class

End Namespace
