' Stand-in for the maker's control library (framework enumerations): the enumerations that the
' designer files and the screens set on the framework's controls and status strips. The names are
' the ones the program uses; the values carry no meaning beyond telling the members apart, except
' where a comment says otherwise. QSSSystem is the framework's older name: its enumerations map each
' member onto the TELTANOR member of the same meaning, so that a QSS value set on a TELTANOR control
' (Option Strict Off converts between the two) keeps its meaning.

Namespace TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

    ''' <summary>Where a control shows its caption label (see CaptionLabel.PlacementOf).</summary>
    Public Enum TELTANORCaptionlabelPosition
        Left = 0
        LeftOfTextBox
        qcpPositionNotSet
        ToTheLeft
        TELTANORCapLabel_Left
        TELTANORNt
        None
        LeftCenter
        LeftJustify
        TopLeft
        Automatic
        LeftMiddle
        qCapLblTopLeft
        qCapLabel_Left
        OnLeftOnly
        North
        ucTELTANORCaptionLabelPositionLeft
        teltanorLabelLeft
        csLabelLeft
        Top
        LeftTopJustified
        AutoPosition
        qsNoCaption
        eTopLeft
        TopLeftFromControl
        [Default]
        teltanorEast
        UpperLeft
        TopLeftCorner
        qCaptionlabelTopLeft
        South
        Leftwards
        CaptionLeft
        quxLeft
        NoLabel
        BelowLeft
    End Enum

    Public Enum TELTANORControlGrowToFitSpecs
        None = 0
        TELTANORNone
        NoGrowToFit
        teltanorNoGrow
        NoGrow
        teltanorDoNotGrowtoFit
        eDisabled
        Never
        [False]
        qsNone
        qGrowOnGotFocusNoShrink
        qGrowNoGrow
        TELTANORGrowToFit_None
        no_grow
        csNoGrow
        Shrink
        NotDefined
        No
        GrowNone
        GTF_None
    End Enum

    Public Enum TELTANORDateOnErrorSpecs
        DefaultDateTime = 0
        TELTANORDateOnError_ClearDate
        FailOnError
        teltanorErr31Dec1899
        ToBlank
        [Nothing]
        None
        notvalidated
        SelectDefaultDate
        NullDate
        NotDefined
        LeaveEmpty
        Empty
        qsNone
        qdoeCurrentDateOnError
        qDateOnErrorDoNothing
        eNoDate
        cs_SystemDate
        TodaysDate
        TODAY
        TELTANORLeaveAsIs
        TELTANORCurrent
        LimitToMax
        LeftBlank
        IfEmpty
        DisableValidation
        DefaultTodaysDate
        DefaultDate
        CurrentDateOnError
        CurrentDate
        Blank
        qcsNoError
        NothingOnError
        NoSpec
        DOES_Default
    End Enum

    Public Enum TELTANORDatePickerStyle
        Normal = 0
        MeadowHawk
        DateOnly
        qDatePicker_NormalSize
        DateandTimeUpDown
        ButtonDropDown
        DatePicker
        teltanorDateandUpDown
        UpDown
        DateInput
        NoDropDown
        MonthAndYear
        Dark
        teltanorDateTimePickerStyle
        qsBlue
        qdpsCheckBoxAndDropDown
        qDatePickerVariableDayMonth
        eDefault
        csCalendar
        TELTANORFromDate
        TELTANORDate
        NODEFAULTTODAY
        HorizSlider
        Custom
        ContextMenu
        Calendar
        Application
        qdtPickerTypeUserEnter
        qcsMMddyyyy
        datPlain
        Standard
        Old
        [Default]
    End Enum

    Public Enum TELTANORDateTimeFormat
        MMDDYYYY = 0
        MonthDayYearSlashed
        DBDateDataType
        TELTANORDate
        teltanorShortDateFormat
        MM_dd_yyyy
        mdy_c
        dateTime
        LegacyCurrentCenturyDate
        DateWithSlash
        DateOnly
        CCYYMMDD
        qsMMDDYY
        qDate4
        fmtDate
        eCCYYMMDD
        ddMMMyyyy
        csRMISDate
        UserDefined
        UnitedStatesFormat
        ShortDateFormat
        MMDDYYYYSlashes
        MDCY_Format
        LongDateBreak1Format
        FullDateUSA
        Format_MM_dd_yyyy
        CUSTOMFORMAT
        CCYYMMDD_ENGLISH
        qcsDateOnly
        MMDDCCYY
        DateWithYearSlash
        Custom
    End Enum

    ''' <summary>What a text box accepts from the keyboard (see TELTANORTextBox.IsKeyAllowed).</summary>
    Public Enum TELTANORTextSpec
        None = 0
        NumericSpec
        qcsGeneric
        Allow_All
        AllValid
        All
        Text
        Full
        Numeric
        CustomerNumber
        Default_Renamed
        AnyCharacter
        AlphaNumeric
        [Nothing]
        Amount
        qNone
        csGeneralText
        DefaultInputAllowed
        ContentAlphanum
        AllCharactersAllowed
        NumericOnlyAllowed
        Numbers
        AnyCharacters
        Any
        teltanorNone
        Integers
        DigitsOnly
        [Default]
        teltanorNumeric
        qtxNormal
        qAlphaNumerics
        NoSpecificContent
        Alphanumeric_and_Spaces
        qsPositiveInteger
        qsAny
        qText_AllDisplayable
        TextAndIntegers
        TELTANORNormalCase
        NoSpec
        HardKeySpec
        General
        FixedPoint
        AnyCombinationCase
        Alpha
        AllCharacters
        ANV
    End Enum

    ''' <summary>The status strip layouts that TELTANORStatusStripManager sets up.</summary>
    Public Enum TELTANORStatusStripMode
        StatusOnly = 0
        INFORMATION_MODE
        WITH_DATA
        NUMERIC
        Lookup
        DataBaseWithProgressBar
    End Enum

    ''' <summary>The mode a data form is in, as handed to TELTANORStatusStripManager.</summary>
    Public Enum DATA_FORM_MODE
        NONE = 0
        NormalDataMode
        FORM_STATUS_ONLY
        FORM_DISPLAY_NEW
        DATA_SEARCH
        AD_HOC_MODE
    End Enum

    ''' <summary>
    ''' Database commands are sent as command group and option (60/01, 60/02); a reply carries the
    ''' option back in MessageHeaderNET.strOption, which the handlers compare with these values.
    ''' Option 01 writes the records in sequence (the conversion headers), option 02 finds and reads
    ''' or writes by key (the conversion details).
    ''' </summary>
    Public Enum DBOpenType
        FILE_READ_FORWARD = 1
        FILE_FIND = 2
    End Enum

End Namespace

Namespace QSSSystem.ConstantsAndStructures.QSSEnumerations

    Public Enum QSSCaptionlabelPosition
        Left = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Right = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorEast
        Above = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        TopRight = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        DefaultPos = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        NotSet = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
    End Enum

    Public Enum QSSControlGrowToFitSpecs
        None = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
    End Enum

    Public Enum QSSDateOnErrorSpecs
        CurrentDate = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CurrentDate
        Empty = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Empty
    End Enum

    Public Enum QSSDatePickerStyle
        ShortUp2000 = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.UpDown
        Style_205 = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
    End Enum

    Public Enum QSSDateTimeFormat
        CCYYMMDDDate = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.CCYYMMDD
        ddmmyyyy = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.UserDefined
    End Enum

    Public Enum QSSTextSpec
        None = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        NotSet = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Normal = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qtxNormal
        AnyChars = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AnyCharacters
        Numeric = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
    End Enum

End Namespace
