''' <summary>
''' Groups shared enumerations for joint kinds, user-data validation errors and the kinds of file
''' resource used elsewhere.
''' </summary>
Module Globals
    Enum JointTypeEnum
        Beton2Beton
        Beton2Steel
        Steel2Steel
        IDock
    End Enum

    Enum UserDataErrorEnum
        err_None
        err_MissingRFA
        err_MatNr
        err_Type
    End Enum

    Enum FileRessourceTypeEnum
        RFALibraryRFA
        RFAInfoXML
        UserDataXML
        ElnolorImage
    End Enum
End Module
