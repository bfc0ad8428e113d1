' Stand-in for the vendor framework's enumerations: one enum a name, with every member spelling
' that the program uses (several spellings share a value).
Namespace TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

    Public Enum DATA_FORM_MODE
        None = 0
        INSPECT = 1
        INSPECT_MODE = 1
        INSPECT_RECORD = 1
        MODE_INSPECT = 1
        READ_MODE = 1
        ReadOnlyMode = 1
        InspectMode = 1
        CHANGE = 2
        CHANGE_MODE = 2
        CHANGE_RECORD = 2
        MODE_CHANGE = 2
        UPDATE_MODE = 2
        ChangeMode = 2
        EditMode = 2
        ADD = 3
        ADD_MODE = 3
        ADD_RECORD = 3
        MODE_ADD = 3
        DM_ADD = 3
        NEW_RECORD_MODE = 3
        AddMode = 3
        Pick = 4
    End Enum

End Namespace
