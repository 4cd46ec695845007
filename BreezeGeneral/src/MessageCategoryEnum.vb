''' <summary>
''' Categories for raised messages. Within a group, the Info, Warning and Error members differ by 0,
''' 1 and 2, the same values as InfoOnly, Warning and Error; ParseDateYYMMDD raises
''' IllegalFieldValue.
''' </summary>
Public Enum MessageCategoryEnum

    InfoOnly = 0
    Warning = 1
    [Error] = 2

    ImportantMsgToUser = 36866

    CodeError = 65538
    UnexpectedError = 196610
    InvalidConditions = 262146
    ParseError = 131074

    IllegalFieldValue = 393218

    IllegalForEDRVersion = 458754

    InternalInconsistency = 524289

    PrivelinMsg = 589825

    MonPlanInfo = 655360
    MonPlanError = 655362

    SubstDataInfo = 720896
    SubstDataWarning = 720897
    SubstDataError = 720898

    ConflictSerious = 786434
    ConflictWarning = 786433
    ConflictInfoOnly = 786432

    'Blocks reserved for BEAVER
    IOS4Info = 851968
    IOS4Warning = 851969
    IOS4Error = 851970

End Enum
