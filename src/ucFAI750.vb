' Declares a designer-generated Windows Forms user control that gathers filter input: six type
' text boxes, three groups of ten numbered text boxes for sites, inventory sets and dispositions
' (each group with its own select button), a category combo box with labels, and three date
' pickers. Private fields hold references to four selection forms, a type-set string, a current
' text box index, and two sorted dictionaries, each paired with a Boolean flag. The constructor
' builds the controls, and Dispose releases the component container before the base class cleans
' up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucFAI750
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The type boxes are numbered 01 to 06, while the site, set and disposition groups each run
    ''' from 01 to 10.
    ''' </summary>
    Friend WithEvents qtxtType2_06 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtType2_05 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtType2_04 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtType2_03 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtType2_02 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtType2_01 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents grpSite As System.Windows.Forms.GroupBox
    Friend WithEvents qbtnSiteSel As QSSSystem.GUI.Controls.QSSCommandButton
    Friend WithEvents qtxtSite10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSite09 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSite08 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSite07 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSite06 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSite05 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSite04 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSite03 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSite02 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSite01 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qcboCat1 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents lblCat5 As System.Windows.Forms.Label
    Friend WithEvents lblCat4 As System.Windows.Forms.Label
    Friend WithEvents lblCat3 As System.Windows.Forms.Label
    Friend WithEvents lblCat2 As System.Windows.Forms.Label
    Friend WithEvents lblCat1 As System.Windows.Forms.Label
    Friend WithEvents lblFromDate As System.Windows.Forms.Label
    Friend WithEvents grpInvSets As System.Windows.Forms.GroupBox
    Friend WithEvents qbtnInvSel As QSSSystem.GUI.Controls.QSSCommandButton
    Friend WithEvents qtxtSet10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSet09 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSet08 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSet07 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSet06 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSet05 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSet04 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSet03 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSet02 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtSet01 As QSSSystem.GUI.Controls.QSSTextBox
    ''' <summary>
    ''' This picker and the two below are separate controls, so each date is read on its own.
    ''' </summary>
    Friend WithEvents qdatDispDate As QSSSystem.GUI.Controls.QSSDateTimePicker
    Friend WithEvents grpDispos As System.Windows.Forms.GroupBox
    Friend WithEvents qbtnDispSel As QSSSystem.GUI.Controls.QSSCommandButton
    Friend WithEvents qtxtDisp10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtDisp09 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtDisp08 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtDisp07 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtDisp06 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtDisp05 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtDisp04 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtDisp03 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtDisp02 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtDisp01 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblDispDate As System.Windows.Forms.Label
    Friend WithEvents qdatChangeDate As QSSSystem.GUI.Controls.QSSDateTimePicker
    Friend WithEvents qdatInvDate As QSSSystem.GUI.Controls.QSSDateTimePicker
    Friend WithEvents lblChangeDate As System.Windows.Forms.Label

    ''' <summary>
    ''' Each of these four selection-form fields starts as Nothing until some code assigns it.
    ''' </summary>
    Private _TypeSelForm As frmTypeSel
    Private _SiteSelForm As frmSiteSel
    Private _DispSelForm As frmDispSel
    Private _InvSetSelForm As frmInvSetSel
    Private _TypeSet As String
    ''' <summary>
    ''' Starts at 1, the same base as the 01 suffix on the numbered text boxes.
    ''' </summary>
    Private _CurrentTextBox As Integer = 1
    ''' <summary>
    ''' Each Got flag starts False while its dictionary starts empty; they are separate fields, so
    ''' code that fills one must also set the other.
    ''' </summary>
    Private _GotSets As Boolean = False
    ''' <summary>
    ''' SortedDictionary enumerates entries in ascending key order under the default string
    ''' comparer, and adding a duplicate key throws.
    ''' </summary>
    Private _InvSets As New SortedDictionary(Of String, String)
    Private _GotCats As Boolean = False
    Private _Categories As New SortedDictionary(Of String, String)

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent assigns them, so any
    ''' code that touches a control must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws.
        Try
            ' Components are released only on an explicit Dispose, not from a finalizer, and a
            ' Nothing container is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs on both the disposing and the finalizer path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
