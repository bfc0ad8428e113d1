' Supplies frmReport with its panel user controls and with state that every report form shares.
' Each ucFAS property builds its control on the first read and then returns that same object, so a
' panel keeps its values for the life of the form. The shared constructor hooks a static handler
' that copies the required-field highlight mode into _PinkON. Two plain properties expose the link
' node and the report selection string.
Imports System.Deployment.Application
Imports System.Security.Cryptography.X509Certificates
Imports Proyecto
Imports QSSNETBase
Imports TELTANORNetDatabases
Imports QSSNETShared.AppData
Imports QSSNETShared.SharedCodeAndData
Imports LANDERIO.ucFAS070
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports LANDERIO.enumerations
Imports LANDERIO.SharedFunctions


Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These flags are Shared, so there is one search flag and one processing flag for all open
    ''' frmReport windows rather than a pair per window. Both start False when the type initializes.
    ''' </summary>
    Private Shared _IsSearching As Boolean = False
    Private Shared _IsProcessing As Boolean = False
    ''' <summary>
    ''' The upper bound is 1, so the array has two slots, indexes 0 and 1. It is Public and Shared,
    ''' so any code can read or replace the held job script text without a form instance.
    ''' </summary>
    Public Shared holdJobScript(1) As String
    ''' <summary>
    ''' Each dataFAI array has an upper bound of 100, so it holds 101 strings at indexes 0 through
    ''' 100, all Nothing until assigned. Reading index 101 throws IndexOutOfRangeException. Because
    ''' the arrays are shared, their contents persist across form instances until overwritten.
    ''' </summary>
    Private Shared dataFAI004(100) As String
    Private Shared dataFAI091(100) As String
    Private Shared dataFAI110(100) As String
    Private Shared dataFAI210(100) As String
    Private Shared dataFAI310(100) As String
    Private Shared dataFAI410(100) As String
    Private Shared dataFAI510(100) As String
    Private Shared dataFAI610(100) As String
    Private Shared dataFAI710(100) As String
    Private Shared dataFAI730(100) As String
    Private Shared dataFAI750(100) As String
    ''' <summary>
    ''' These are backing fields for the lazily built panels. Each form instance has its own set,
    ''' each field stays Nothing until its matching property is first read, and in this class only
    ''' those getters assign them.
    ''' </summary>
    Private _FAS020 As ucFAS020
    Private _FAS030 As ucFAS030
    Private _FAS040 As ucFAS040
    Private _FAS070 As ucFAS070
    Private _FAS080 As ucFAS080
    Private _FAS090 As ucFAS090
    Private _FAS100 As ucFAS100
    Private _FAS105 As ucFAS105
    Private _FAS108 As ucFAS108
    Private _FAS110 As ucFAS110
    Private _FAS120 As ucFAS120
    Private _FAS125 As ucFAS125
    Private _FAS127 As ucFAS127
    Private _FAS130 As ucFAS130
    Private _FAS131 As ucFAS131
    Private _FAS140 As ucFAS140
    Private _FAS150 As ucFAS150
    Private _FAS160 As ucFAS160
    Private _FAS200 As ucFAS200
    Private _FAS260 As ucFAS260
    Private _FAS270 As ucFAS270
    Private _FAS280 As ucFAS280
    Private _FAS290 As ucFAS290
    Private _FAS300 As ucFAS300
    Private _FAS500 As ucFAS500

    ''' <summary>
    ''' Creates the control on first access and caches it, so two reads return the same object. This
    ''' getter does not add the control to any Controls collection.
    ''' </summary>
    Friend ReadOnly Property FAS020() As ucFAS020
        Get
            If _FAS020 Is Nothing Then
                _FAS020 = New ucFAS020()
            End If
            Return _FAS020
        End Get
    End Property

    Friend ReadOnly Property FAS030() As ucFAS030
        Get
            If _FAS030 Is Nothing Then
                _FAS030 = New ucFAS030()
            End If
            Return _FAS030
        End Get
    End Property

    Friend ReadOnly Property FAS040() As ucFAS040
        Get
            If _FAS040 Is Nothing Then
                _FAS040 = New ucFAS040()
            End If
            Return _FAS040
        End Get
    End Property

    Friend ReadOnly Property FAS080() As ucFAS080
        Get
            If _FAS080 Is Nothing Then
                _FAS080 = New ucFAS080()
            End If
            Return _FAS080
        End Get
    End Property

    Friend ReadOnly Property FAS090() As ucFAS090
        Get
            If _FAS090 Is Nothing Then
                _FAS090 = New ucFAS090()
            End If
            Return _FAS090
        End Get
    End Property

    Friend ReadOnly Property FAS100() As ucFAS100
        Get
            If _FAS100 Is Nothing Then
                _FAS100 = New ucFAS100()
            End If
            Return _FAS100
        End Get
    End Property

    Friend ReadOnly Property FAS105() As ucFAS105
        Get
            If _FAS105 Is Nothing Then
                _FAS105 = New ucFAS105()
            End If
            Return _FAS105
        End Get
    End Property

    Friend ReadOnly Property FAS108() As ucFAS108
        Get
            If _FAS108 Is Nothing Then
                _FAS108 = New ucFAS108()
            End If
            Return _FAS108
        End Get
    End Property

    Friend ReadOnly Property FAS110() As ucFAS110
        Get
            If _FAS110 Is Nothing Then
                _FAS110 = New ucFAS110()
            End If
            Return _FAS110
        End Get
    End Property

    Friend ReadOnly Property FAS120() As ucFAS120
        Get
            If _FAS120 Is Nothing Then
                _FAS120 = New ucFAS120()
            End If
            Return _FAS120
        End Get
    End Property

    Friend ReadOnly Property FAS125() As ucFAS125
        Get
            If _FAS125 Is Nothing Then
                _FAS125 = New ucFAS125()
            End If
            Return _FAS125
        End Get
    End Property

    Friend ReadOnly Property FAS127() As ucFAS127
        Get
            If _FAS127 Is Nothing Then
                _FAS127 = New ucFAS127()
            End If
            Return _FAS127
        End Get
    End Property

    Friend ReadOnly Property FAS130() As ucFAS130
        Get
            If _FAS130 Is Nothing Then
                _FAS130 = New ucFAS130()
            End If
            Return _FAS130
        End Get
    End Property

    Friend ReadOnly Property FAS131() As ucFAS131
        Get
            If _FAS131 Is Nothing Then
                _FAS131 = New ucFAS131()
            End If
            Return _FAS131
        End Get
    End Property

    Friend ReadOnly Property FAS140() As ucFAS140
        Get
            If _FAS140 Is Nothing Then
                _FAS140 = New ucFAS140()
            End If
            Return _FAS140
        End Get
    End Property

    Friend ReadOnly Property FAS150() As ucFAS150
        Get
            If _FAS150 Is Nothing Then
                _FAS150 = New ucFAS150()
            End If
            Return _FAS150
        End Get
    End Property

    Friend ReadOnly Property FAS160() As ucFAS160
        Get
            If _FAS160 Is Nothing Then
                _FAS160 = New ucFAS160()
            End If
            Return _FAS160
        End Get
    End Property

    Friend ReadOnly Property FAS200() As ucFAS200
        Get
            If _FAS200 Is Nothing Then
                _FAS200 = New ucFAS200()
            End If
            Return _FAS200
        End Get
    End Property

    Friend ReadOnly Property FAS260() As ucFAS260
        Get
            If _FAS260 Is Nothing Then
                _FAS260 = New ucFAS260()
            End If
            Return _FAS260
        End Get
    End Property

    Friend ReadOnly Property FAS270() As ucFAS270
        Get
            If _FAS270 Is Nothing Then
                _FAS270 = New ucFAS270()
            End If
            Return _FAS270
        End Get
    End Property

    Friend ReadOnly Property FAS280() As ucFAS280
        Get
            If _FAS280 Is Nothing Then
                _FAS280 = New ucFAS280()
            End If
            Return _FAS280
        End Get
    End Property

    Friend ReadOnly Property FAS290() As ucFAS290
        Get
            If _FAS290 Is Nothing Then
                _FAS290 = New ucFAS290()
            End If
            Return _FAS290
        End Get
    End Property

    Friend ReadOnly Property FAS300() As ucFAS300
        Get
            If _FAS300 Is Nothing Then
                _FAS300 = New ucFAS300()
            End If
            Return _FAS300
        End Get
    End Property

    Friend ReadOnly Property FAS500() As ucFAS500
        Get
            If _FAS500 Is Nothing Then
                _FAS500 = New ucFAS500()
            End If
            Return _FAS500
        End Get
    End Property

    ''' <summary>
    ''' Runs once, before the type is first used, so the PinkChanged subscription is made a single
    ''' time however many forms are opened. It is not detached anywhere in this class.
    ''' </summary>
    Shared Sub New()
        AddHandler RequiredFieldsHighlighter.PinkChanged, AddressOf HandlePinkModeChange
    End Sub

    ''' <summary>
    ''' This handler is Shared, so it holds no reference to a form instance. The _PinkON field it
    ''' sets must also be shared, so every frmReport sees one value, and the most recently raised
    ''' value wins.
    ''' </summary>
    Private Shared Sub HandlePinkModeChange(ByVal pinkOn As Boolean)
        _PinkON = pinkOn
    End Sub

    ''' <summary>
    ''' A plain pass-through to _MyLinkNode with no validation. Assigning Nothing is accepted and
    ''' later returned unchanged.
    ''' </summary>
    Public Property MyLinkNode() As LinkNode
        Get
            Return _MyLinkNode
        End Get
        Set(ByVal Value As LinkNode)
            _MyLinkNode = Value
        End Set
    End Property

    ''' <summary>
    ''' Friend, so only code in this assembly can read or change the selection. The value is stored
    ''' exactly as given, with no trimming or checks.
    ''' </summary>
    Friend Property ReportSelection() As String
        Get
            Return _ReportSelection
        End Get
        Set(ByVal value As String)
            _ReportSelection = value
        End Set
    End Property

    ''' <summary>
    ''' FAS070 uses the same create-once pattern as the other panel properties. Its class is also
    ''' imported by name through LANDERIO.ucFAS070, which brings that class's shared members and
    ''' nested types into scope for this file.
    ''' </summary>
    Friend ReadOnly Property FAS070() As ucFAS070
        Get
            If _FAS070 Is Nothing Then
                _FAS070 = New ucFAS070()
            End If
            Return _FAS070
        End Get
    End Property
End Class
