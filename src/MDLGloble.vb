' readsettings loads settings.xml into the shared DataSet ds and copies columns 0 to 4 of the
' first table's first row into FL, PL, FvL, Frnds and DevId.
Imports System
Imports System.Xml
Imports System.Windows.Forms
Module MDLGloble
    Public ds As New DataSet
    Public FL, PL, FvL, Frnds As Integer
    Public DevId As String
    Public FocusFromSettings As Boolean = False
    Public Sub readsettings()

        ds.ReadXml("settings.xml")
        FL = CInt(ds.Tables(0).Rows(0).Item(0))
        PL = CInt(ds.Tables(0).Rows(0).Item(1))
        FvL = CInt(ds.Tables(0).Rows(0).Item(2))
        Frnds = CInt(ds.Tables(0).Rows(0).Item(3))
        DevId = CStr(ds.Tables(0).Rows(0).Item(4))
    End Sub
End Module
