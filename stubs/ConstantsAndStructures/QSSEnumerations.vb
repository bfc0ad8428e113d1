' Stand-in for the older (QSS) names of the framework's control enumerations. Each value means
' what the same value of its TELTANOR twin means, since the designers hand these to the
' TELTANOR controls that the QSS controls inherit.
Namespace QSSSystem.ConstantsAndStructures.QSSEnumerations

    Public Enum QSSCaptionlabelPosition
        Left = 0
        None = 0
        CaptionLabelLeftTop = 0
        Top = 1
        Top_Left = 1
    End Enum

    Public Enum QSSTextSpec
        ANY = 0
        All = 0
        None = 0
        Normal = 0
        Text_All = 0
        Unspecified = 0
        [Decimal] = 2
        SystemDate = 0
    End Enum

    Public Enum QSSControlGrowToFitSpecs
        None = 0
        NoGrow = 0
        NoGrowToFit = 0
        GrowToFitNone = 0
        Normal = 0
    End Enum

    Public Enum QSSDateOnErrorSpecs
        DateDefault = 0
        CurrentDate = 1
        QSSDateOnError_Today = 1
        ReplaceMinimums = 0
    End Enum

    Public Enum QSSDatePickerStyle
        DatePickerResetValue = 0
        DropDown = 0
        Qdate = 0
        Unformatted = 0
    End Enum

    Public Enum QSSDateTimeFormat
        MMDDYYYY = 0
        DateTime_DateOnly = 0
        DayMonthDateYear = 0
        EnterShortDate = 0
    End Enum

End Namespace
