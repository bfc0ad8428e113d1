' Stand-in for the vendor framework's general routines, with the members that the program calls.
Namespace TELTANORSystem.TELTANORNetBase

    Public Module CoreRoutines

        ''' <summary>Cuts or pads the text of value to length; padRight False (the default) pads on the left.</summary>
        Public Function GetFixedLengthString(ByVal value As Object, ByVal length As Integer, Optional ByVal padChar As Char = " "c, Optional ByVal padRight As Boolean = False) As String
            Dim text As String = If(value Is Nothing, "", value.ToString())
            If text.Length >= length Then Return text.Substring(0, length)
            Return If(padRight, text.PadRight(length, padChar), text.PadLeft(length, padChar))
        End Function

        ''' <summary>A two-digit year as four digits: 50-99 are 19xx, 00-49 are 20xx.</summary>
        Public Function getFullYear(ByVal year As String) As String
            year = Trim(If(year, ""))
            If year.Length <> 2 OrElse Not IsNumeric(year) Then Return year
            Return If(CInt(year) >= 50, "19", "20") & year
        End Function

    End Module

    Public Module TELTANORGlobal
        Public Property GlobalWriteAccess As Boolean = True
        Public Property ApplicationFriendlyName As String = "Fixed Asset Inventory"

        ''' <summary>The user's own folder: the data folder.</summary>
        Public ReadOnly Property TELTANORPathDataQCCUser As String
            Get
                Return AppServer.DataFolder
            End Get
        End Property

        ''' <summary>A blank placeholder icon: the vendor's icon set is not here.</summary>
        Public Function GetTELTANORIcon(ByVal name As String) As Icon
            Using bmp As New Bitmap(16, 16)
                Return Icon.FromHandle(bmp.GetHicon())
            End Using
        End Function

        ''' <summary>There is no progress window to close.</summary>
        Public Sub CloseProgress()
        End Sub
    End Module

End Namespace

Namespace QSSSystem.QSSNetBase

    ''' <summary>The same routines under the framework's older name (QSSClass holds them).</summary>
    Public Class CoreRoutines
        Inherits QSSClass
    End Class

End Namespace
