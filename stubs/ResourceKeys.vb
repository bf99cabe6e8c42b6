' Stand-in for the store that hides this assembly's strings, which is not part of this library.
' It decodes nothing: GetString hands back the index as text, the key and not the hidden string.
Namespace Global

    Friend Module ResourceKeys

        Friend Function GetString(ByVal index As Integer) As String
            Return index.ToString(Global.System.Globalization.CultureInfo.InvariantCulture)
        End Function
    End Module
End Namespace
