' Reads and writes per-user settings as named values under one fixed registry key; long values are
' saved as their string text and parsed back on read.
Imports Microsoft.Win32
Public Class Reg

    Private Const userRoot As String = "HKEY_CURRENT_USER"
    Private Const subkey As String = "GeoKoord"

    'Variable to hold the extended key to be used to read from and 
    'write to the registry.
    Private Const mainKey As String = userRoot + "\" + subkey

    Public Sub New()
        MyBase.New()
    End Sub

    Public Function readString(ByVal key As String) As String
        Return CType(Registry.GetValue(mainKey, _
                        key, ""), String)
    End Function

    Public Sub writeString(ByVal key As String, ByVal val As String)
        Registry.SetValue(mainKey, key, val)
    End Sub

    Public Function readLong(ByVal key As String) As Long
        ' When the key exists but this value is absent, the "0" default makes the method return 0.
        Dim val As String = CType(Registry.GetValue(mainKey, _
                    key, "0"), String)
        ' Text that is not a valid number makes this conversion throw an InvalidCastException.
        Return CType(val, Long)
    End Function

    Public Sub writeLong(ByVal key As String, ByVal val As Long)
        Registry.SetValue(mainKey, key, CType(val, String))
    End Sub
End Class
