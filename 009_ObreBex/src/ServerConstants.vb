''' <summary>
''' Holds DataSet table names as module constants that any code in the project can use without
''' naming the module. Each value is the table's own name text, such as Claims or Members. Building
''' and reading a table by one of these constants keeps its spelling the same everywhere.
''' </summary>
Module ServerConstants
    ' TABLE / DATASET Constants

    Public Const TABLENAME_CLAIMS As String = "Claims"
    Public Const TABLENAME_APPLICATION As String = "Application"
    Public Const TABLENAME_MEMBERS As String = "Members"
    Public Const TABLENAME_INCOMETYPES As String = "IncomeTypes"
    Public Const TABLENAME_INCOMEDETAILS As String = "IncomeDetails"
    Public Const TABLENAME_INCOMEPERIODS As String = "IncomePeriods"
    Public Const TABLENAME_INCOMECODES As String = "IncomeCodes"
    Public Const TABLENAME_ACTIONS As String = "Actions"
    Public Const TABLENAME_NOTES As String = "Notes"
    Public Const TABLENAME_REFERRALS As String = "Referrals"
    Public Const TABLENAME_TRASHSTICKER As String = "TrashStickers"
    Public Const TABLENAME_CURRENTMATRIX As String = "CurrentMatrix"
    Public Const TABLENAME_BROKENRULES As String = "BrokenRules"
    Public Const TABLENAME_MOBILECARRIERS As String = "MobileCarriers"
    Public Const TABLENAME_MembertoAgencyRelationships As String = "MembertoAgencyRelationships"

End Module
