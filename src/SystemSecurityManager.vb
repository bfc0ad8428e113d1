' Resolves access rights through QSSXDSProxy calls with fixed application and module names, and
' caches a global read/write flag. InitSystemSecurity must run before IsApplicationWritable gives
' a real answer. ResolveLinkNodeSecurity sets Enabled and Writable on each link node.
Option Strict On
Imports TELTANORSystem.TELTANORNetBase

Public NotInheritable Class SystemSecurityManager

    Private Shared __Node2TaskMap As New Dictionary(Of String, String)
    Private Shared __Node2EnabledMap As New Dictionary(Of String, Boolean)
    Private Shared __Node2WritableMap As New Dictionary(Of String, Boolean)
    Private Shared _isInitialized As Boolean = False
    Private Shared __GlobalSecFlagResolved As Boolean = False
    Private Shared __GlobalSecurityFlag As String = ""

    Private Sub New()

    End Sub

    ' resolve LinkNodes, as what modules are going to appear in the starting page
    Public Shared Sub ResolveLinkNodeSecurity(ByVal linkNodes() As LinkNode)
        ' Module security is retrieved once before the loop. Module and task nodes both take their
        ' enabled and writable state from flags looked up by the trimmed ModuleOrTaskName; any
        ' other node is enabled but read-only.
        If linkNodes Is Nothing Then Return
        QSSXDSProxy.SecurityRetrieveForModule("QFIXEDASSET", "FAIMAINT", False, True)
        For Each node As LinkNode In linkNodes
            If node.IsModule() Then
                Dim enabledFlag As String = QSSXDSProxy.SecurityRetrieveEnabledFlag("QFIXEDASSET", "FAIMAINT", Trim(node.ModuleOrTaskName))
                Dim writeFlag As String = QSSXDSProxy.SecurityRetrieveAccessFlag("QFIXEDASSET", "FAIMAINT", Trim(node.ModuleOrTaskName))
                node.Enabled = HPYesNoToBoolean(enabledFlag, True)
                node.Writable = HPYesNoToBoolean(writeFlag, True)
            ElseIf node.IsTask Then
                Dim enabledFlag As String = QSSXDSProxy.SecurityRetrieveEnabledFlag("QFIXEDASSET", "FAIMAINT", Trim(node.ModuleOrTaskName))
                Dim writeFlag As String = QSSXDSProxy.SecurityRetrieveAccessFlag("QFIXEDASSET", "FAIMAINT", Trim(node.ModuleOrTaskName))
                node.Enabled = HPYesNoToBoolean(enabledFlag, True)
                node.Writable = HPYesNoToBoolean(writeFlag, True)
            Else
                node.Enabled = True
                node.Writable = False
            End If
        Next
    End Sub

    Public Shared Sub InitSystemSecurity()

        ' The flag is resolved once per process, and later calls only set _isInitialized again. It
        ' is normalized to "R" or "W": "R" when global write access is off, otherwise any
        ' retrieved value other than "R" becomes "W".
        If Not __GlobalSecFlagResolved Then
            QSSXDSProxy.SecurityRequestForModule("QFIXEDASSET", "FAIMAINT")
            QSSXDSProxy.SecurityRetrieveForModule("QFIXEDASSET", "FAIMAINT", False, True)
            __GlobalSecurityFlag = QSSXDSProxy.SecurityRetrieveAccessFlag("QFIXEDASSET", "FAIMAINT", "W", True)
            If TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GlobalWriteAccess = False Then __GlobalSecurityFlag = "R"
            If __GlobalSecurityFlag <> "R" Then __GlobalSecurityFlag = "W"
            __GlobalSecFlagResolved = True
        End If

        _isInitialized = True

    End Sub

    Public Shared ReadOnly Property IsInitialized() As Boolean
        Get
            Return _isInitialized
        End Get
    End Property

    Public Shared Function IsApplicationWritable() As Boolean
        ' Before initialization, Nothing converts to False for a Boolean result. Global write
        ' access is read again at each call, not cached.
        If Not IsInitialized Then
            Return Nothing
        End If
        Return _
           TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GlobalWriteAccess AndAlso _
           __GlobalSecurityFlag = "W"
    End Function

End Class
