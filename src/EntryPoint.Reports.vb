Partial Public Module EntryPoint

    ''' <summary>The report form that is open: the default instance, which every Send reads.</summary>
    Public _ReportForm As frmReport

    ''' <summary>The job script window: the default instance that Submit clears.</summary>
    Public ReadOnly Property JobScriptForm As frmJobScript
        Get
            Return My.Forms.frmJobScript
        End Get
    End Property

End Module
