Imports TELTANORSystem.Databases.FASSET

''' <summary>Disposition reason pick list of the FAI screens: ten slots of 6-character codes (see frmCodeSel).</summary>
Friend Class frmDispSel
    Inherits frmCodeSel

    Public Sub New()
        MyBase.New("Disposition Selection", "Disposition", 6)
    End Sub

    Protected Overrides Function ReadCodes() As List(Of String())
        Dim codes As New List(Of String())
        For Each r As DISP_REASON In _FASSETDispReasonDictionary.Values
            codes.Add(New String() {r.DiNo, r.Code, r.Name})
        Next
        Return codes
    End Function

End Class
