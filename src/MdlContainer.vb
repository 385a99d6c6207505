Option Explicit On
Option Strict On
Imports Microsoft.VisualBasic
Imports System.Windows.Forms

Module MdlContainer

    Public Sub OpenList()
        'Open last file.
        Dim reader As New IO.StreamReader _
                (My.Settings.LastFile)
        Dim AllText As String
        Dim strArray() As String
        Dim item As String
        AllText = reader.ReadToEnd
        reader.Close()
        ' Only CRLF splits lines, and empty entries are kept, but the empty piece after the last
        ' line end is no item.
        strArray = AllText.Split(New String() {vbCrLf}, StringSplitOptions.None)
        If strArray(UBound(strArray)) = "" Then ReDim Preserve strArray(UBound(strArray) - 1)
        For Each item In strArray

            ' Existing entries are kept; each call appends.
            FrmLists.Lst1.Items.Add(item)

        Next
    End Sub

End Module
