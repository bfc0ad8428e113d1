' Designer-generated partial user control with five category combo boxes and their labels, group
' boxes and picker buttons, and numbered rows of custom text boxes: ten each for the Site, Type2
' and Type3 sets, and six declared for Type4. Dispose releases the designer's component container
' before the base control cleans up. Class-level fields keep four selection-form references, a
' type-set string, a current-box index, a fetched-categories flag and a sorted string map. The
' constructor's InitializeComponent call comes after those field initializers have run.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucFAI730
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs if disposing the container throws, so
        ' the control's own handle and resources are always released.
        Try
            ' Managed components are only touched when disposing is True. When it is False, the
            ' call comes from finalization and those objects may already be gone. The Nothing
            ' check covers a control that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields. Assigning a new instance to a field
    ''' moves any Handles-bound handlers to the new object automatically.
    ''' </summary>
    Friend WithEvents qtxtType4_06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grpType3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblType3 As System.Windows.Forms.Label
    Friend WithEvents qbtnTypeSel3 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtType3_10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    ''' <summary>
    ''' The five category combo boxes are declared out of order (4, 5, 3, 2, then 1 at the end).
    ''' Only the name suffix, not the declaration position, ties each one to its lblCat label.
    ''' </summary>
    Friend WithEvents qcboCat4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCat5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCat3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCat2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents grpType2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblType2 As System.Windows.Forms.Label
    Friend WithEvents qbtnTypeSel2 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtType2_10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grpSite As System.Windows.Forms.GroupBox
    Friend WithEvents qbtnSiteSel As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtSite10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboCat1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblCat5 As System.Windows.Forms.Label
    Friend WithEvents lblCat4 As System.Windows.Forms.Label
    Friend WithEvents lblCat3 As System.Windows.Forms.Label
    Friend WithEvents lblCat2 As System.Windows.Forms.Label
    Friend WithEvents lblCat1 As System.Windows.Forms.Label

#Region " Class Level Declarations "

    ''' <summary>
    ''' Four selection-form references start as Nothing and stay that way until code assigns them.
    ''' Anything that uses them must check first or create the form.
    ''' </summary>
    Private _TypeSelForm As frmTypeSel
    Private _SiteSelForm As frmSiteSel
    Private _DispSelForm As frmDispSel
    Private _InvSetSelForm As frmInvSetSel

    Private _TypeSet As String
    ''' <summary>
    ''' Starts at 1 rather than 0. Code that uses it as an index must not assume zero-based
    ''' counting.
    ''' </summary>
    Private _CurrentTextBox As Integer = 1
    ''' <summary>
    ''' Starts False so the category data is seen as not yet loaded.
    ''' </summary>
    Private _GotCats As Boolean = False
    ''' <summary>
    ''' Created with the default String comparer, so the entries come out in key order whatever
    ''' order they were added in. Adding a key that already exists throws, but assigning through the
    ''' indexer overwrites it.
    ''' </summary>
    Private _Categories As New SortedDictionary(Of String, String)

#End Region '*** Class Level Declarations ***

    ''' <summary>
    ''' Field initializers such as _CurrentTextBox = 1 and the new _Categories map run before this
    ''' body. So they are already set when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
