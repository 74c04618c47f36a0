' Stand-in for the List & Label enumerations (combit.Reporting) the program names or casts numbers to.
' Numbers matter only where the program casts them: project 2 = list, print modes 256 / 512(+1) / 2048,
' option string 18 = allowed outputs, 46 = preview file name, print option string 2 = output target.
Namespace combit.Reporting

    Public Enum LlProject
        Label = 1
        List = 2
    End Enum

    <Flags>
    Public Enum LlPrintMode
        Normal = 256
        Preview = 512
        Export = 2048
    End Enum

    Public Enum LlBoxType
        None = 0
        WithAbort = 2
    End Enum

    Public Enum LlOption
        None = 0
    End Enum

    Public Enum LlOptionString
        None = 0
        ExportsAllowed = 18
        PreviewFileName = 46
    End Enum

    Public Enum LlPrintOptionString
        None = 0
        ExportTarget = 2
    End Enum

    Public Enum LlPreviewControlCloseMode
        None = 0
    End Enum

    Public Enum LlUnits
        Pixels = 0
        Centimeter = 1
        Mm100ths = 2
        Millimeter_1_100 = 2
    End Enum

    Public Enum DataBindingMode
        ADONetObjects = 0
        FixedTables = 1
        UnboundIdapi = 2
    End Enum

    Public Enum LlAutoMasterMode
        None = 0
        AsVariables = 1
    End Enum

    Public Enum LlButtonState
        [Default] = 0
        Enabled = 1
        Hidden = 2
    End Enum

End Namespace
