' Stand-in for the vendor framework's control enumerations (caption label position, text content,
' grow-to-fit, date picker settings): one enum a name, every member spelling the designers use;
' spellings with one meaning share a value.
Namespace TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

    ''' <summary>Where a control's caption label stands: left (0), above (1) or right (2).</summary>
    Public Enum TELTANORCaptionlabelPosition
        Left = 0
        [Default] = 0
        None = 0
        LabelOnLeft = 0
        qLeft = 0
        cclLeft = 0
        LeftCenter = 0
        LeftTop = 0
        LeftTopAligned = 0
        qcpLeftTopAligned = 0
        VerticalLeft = 0
        csl_LeftJustifyLeftBorderWithFixedPadding = 0
        TELTANOR_LeftMiddle = 0
        Positional = 0
        Top = 1
        OnTopOf = 1
        CaptionRight = 2
        LabelOnRight = 2
    End Enum

    ''' <summary>What a text box takes: any text (0), digits (1), a decimal number (2).</summary>
    Public Enum TELTANORTextSpec
        None = 0
        Text = 0
        ANY = 0
        All = 0
        AllAllowed = 0
        AllChars = 0
        AllText = 0
        AnyCharacter = 0
        AlphaNumeric = 0
        Generic = 0
        MultipleAlphaAndNumeric = 0
        NormalTextAndSomeSpecialCharacters = 0
        SingleLine = 0
        Standard = 0
        TextAny = 0
        Unknown = 0
        qtxtsAnyText = 0
        ts_Unspecified = 0
        Numeric = 1
        Number = 1
        OneNumericOnly = 1
        [Decimal] = 2
    End Enum

    Public Enum TELTANORControlGrowToFitSpecs
        None = 0
        GrowNone = 0
        Neither = 0
        NoGrowth = 0
        NoScrolling = 0
        csn_GrowToFitNone = 0
        qNone = 0
        qgfNone = 0
        CanGrowAndShrink = 1
        qctfAutoSize = 1
        ShowAll = 1
    End Enum

    ''' <summary>What a date picker shows after a bad date: leave it (0), today (1), nothing (2).</summary>
    Public Enum TELTANORDateOnErrorSpecs
        None = 0
        DoNothing = 0
        dtoeLeaveAsIs = 0
        DateOnScreen = 0
        CurrentDate = 1
        UseCurrentDate = 1
        qdeCurrentDate = 1
        Null = 2
        SetToNull = 2
        NoInitialDate = 2
    End Enum

    Public Enum TELTANORDatePickerStyle
        Standard = 0
        Normal = 0
        None = 0
        DatePicker = 0
        DateOnly = 0
        CalendarDate = 0
        ComboStyle = 0
        ControlMode = 0
        Edit = 0
        Mild = 0
        dpsOptional = 0
        Spin = 1
    End Enum

    Public Enum TELTANORDateTimeFormat
        MMDDYYYY = 0
        MM_DD_YYYY = 0
        MMSDDSYYYY = 0
        DATEFORMAT = 0
        Dat = 0
        US = 0
        YearIn4Digits = 0
        dtCharacterNoTime = 0
    End Enum

End Namespace
