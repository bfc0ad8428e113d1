' Declares a user control made of designer-created fields: a room group and a building group, each
' with a select button and ten custom text boxes, plus type groups 5, 1 and 4, each with a label,
' a select button and ten text boxes. The constructor builds the controls through
' InitializeComponent. Dispose releases them through the components container before the base
' control disposes itself. Private fields hold references to four selection dialogs, a type-set
' string, and two sorted string dictionaries, each paired with a Boolean that starts False.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucFAI110
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' InitializeComponent must run before any control field below is used, because until then
    ''' every declared control field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base UserControl dispose run even if releasing the container
        ' throws, so the base control's own resources are still freed.
        Try
            ' disposing is False when reached from the finalizer, so the container's managed
            ' components are touched only on an explicit Dispose; the Nothing check covers a
            ' control that created no container.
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
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance to a
    ''' field moves its handlers to that instance.
    ''' </summary>
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents grpRoom As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each group pairs one select button with ten text boxes, declared from 10 down to 01.
    ''' </summary>
    Friend WithEvents qbtnRoomSel As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtRoom10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRoom09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRoom08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRoom07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRoom06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRoom05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRoom04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRoom03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRoom02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRoom01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grpBuilding As System.Windows.Forms.GroupBox
    Friend WithEvents qbtnBldgSel As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtBldg10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBldg09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBldg08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBldg07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBldg06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBldg05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBldg04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBldg03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBldg02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBldg01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    ''' <summary>
    ''' Type groups carry a label in addition to their button and text boxes, which the room and
    ''' building groups do not declare.
    ''' </summary>
    Friend WithEvents grpType5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblType5 As System.Windows.Forms.Label
    Friend WithEvents qbtnTypeSel5 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtType5_10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType5_09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType5_08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType5_07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType5_06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType5_05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType5_04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType5_03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType5_02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType5_01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grpType1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblType1 As System.Windows.Forms.Label
    Friend WithEvents qbtnTypeSel1 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtType1_10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType1_09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType1_08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType1_07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType1_06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType1_05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType1_04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType1_03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType1_02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType1_01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grpType4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblType4 As System.Windows.Forms.Label
    Friend WithEvents qbtnTypeSel4 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtType4_10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType4_01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grpType3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblType3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Only the dialog references are declared, so each stays Nothing until assigned.
    ''' </summary>
    Private _TypeSelForm As frmTypeSel
    Private _SiteSelForm As frmSiteSel
    Private _BldgSelForm As frmBldgSel
    Private _RoomSelForm As frmRoomSel
    ''' <summary>
    ''' Holds a single string with no initializer, so it is Nothing until set.
    ''' </summary>
    Private _TypeSet As String

    ''' <summary>
    ''' The flag starts False next to an empty dictionary that is created at construction.
    ''' </summary>
    Private _GotInvSets As Boolean = False
    ''' <summary>
    ''' SortedDictionary enumerates in key order under the default string comparer. Add with an
    ''' existing key throws ArgumentException, so a repeated key needs the indexer instead.
    ''' </summary>
    Private _InvSets As New SortedDictionary(Of String, String)

    ''' <summary>
    ''' Same False-flag-plus-empty-dictionary pairing as the set fields above.
    ''' </summary>
    Private _GotCats As Boolean = False
    ''' <summary>
    ''' Keys come back sorted, so "B" enumerates before "C" whatever order they were added in.
    ''' </summary>
    Private _Categories As New SortedDictionary(Of String, String)

End Class
