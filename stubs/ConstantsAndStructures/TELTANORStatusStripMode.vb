' Stand-in for the vendor framework's status strip modes (TELTANORStatusStripManager), with every
' member spelling that the program uses.
Namespace TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

    Public Enum TELTANORStatusStripMode
        Standard = 0
        Neutral = 1
        Find = 2
        ModuleLoadedAndReady = 3
        ReportingRecord = 4
    End Enum

End Namespace
