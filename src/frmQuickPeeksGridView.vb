''' <summary>Shows the records of one quick peek in a grid, a column a descriptor.</summary>
Public Class frmQuickPeeksGridView

    Private ReadOnly _QuickPeek As QuickPeekManager.QUICK_PEEK

    Public Sub New(ByVal theQuickPeek As QuickPeekManager.QUICK_PEEK, ByVal qpd As QuickPeekManager.QUICKPEEK_DETAIL)
        InitializeComponent()
        _QuickPeek = theQuickPeek
    End Sub

    ''' <summary>One column a descriptor (hidden where its hide flag is Y), one row a record.</summary>
    Public Sub DisplayQPDetail(ByVal qpd As QuickPeekManager.QUICKPEEK_DETAIL)
        grdDetail.Columns.Clear()
        If qpd.ColumnDescriptors Is Nothing Then Return
        For Each cd As QuickPeekManager.QUICKPEEK_COLUMN_DESCRIPTOR In qpd.ColumnDescriptors
            Dim i As Integer = grdDetail.Columns.Add("col" & cd.ColumnNumber, cd.ColumnHeader)
            grdDetail.Columns(i).Visible = cd.ColumnHideFlag <> "Y"
            If cd.ColumnJustification = "R" Then grdDetail.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Dim cells As String(,) = qpd.TwoDArrayOfRecords
        If cells Is Nothing Then Return
        For r As Integer = 0 To cells.GetUpperBound(0)
            Dim values(cells.GetUpperBound(1)) As Object
            For c As Integer = 0 To cells.GetUpperBound(1)
                values(c) = cells(r, c)
            Next
            grdDetail.Rows.Add(values)
        Next
    End Sub

End Class
