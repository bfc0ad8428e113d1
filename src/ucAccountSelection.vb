' Designer-side part of a user control made of custom labels, seven lookup command buttons and ten
' account-class controls, arranged with two group boxes. The constructor runs InitializeComponent,
' and Dispose releases the designer's component container before handing off to the base control.
' The class also keeps a lookup-number string and a private sort flag for use by the rest of the
' class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucAccountSelection
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    'ucAccountSelection overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone. The Nothing check covers a control that never created a container.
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
    ''' WithEvents lets Handles clauses elsewhere in the class bind to these controls' events.
    ''' Friend exposes them to other code in the same assembly.
    ''' </summary>
    Friend WithEvents TeltanorLabel45 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel46 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel44 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel43 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel42 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel41 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel40 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel39 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel38 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel37 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel36 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel35 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel33 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' The seven lookup buttons are numbered 01 to 07.
    ''' </summary>
    Friend WithEvents btnLookup07 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents btnLookup06 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents btnLookup05 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents btnLookup04 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents btnLookup03 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents btnLookup02 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents btnLookup01 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    ''' <summary>
    ''' The ten account controls are numbered 01 to 10 and are declared among the two group boxes.
    ''' </summary>
    Friend WithEvents qacct10 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct09 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents grpRangeSelect As System.Windows.Forms.GroupBox
    Friend WithEvents qacct08 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct07 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct06 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents grpAcctSelect As System.Windows.Forms.GroupBox
    Friend WithEvents qacct05 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct04 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct03 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct02 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct01 As TELTANORSystem.GUI.Controls.TELTANORAccountClass

    ''' <summary>
    ''' Dim at class level makes this field Private, and it starts as Nothing.
    ''' </summary>
    Dim LookupNumber As String

    ''' <summary>
    ''' The sort flag starts off explicitly as False.
    ''' </summary>
    Private _DoSort As Boolean = False
End Class
