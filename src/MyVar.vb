''' <summary>
''' Holds program-wide state in one module, so each field is shared and can be read or changed
''' unqualified from any code in the project; values persist for the whole run and any caller may
''' overwrite them.
''' </summary>
Module MyVar
    ''' <summary>
    ''' The single As String applies to every name in this list, so all seven fields are strings.
    ''' </summary>
    Public AppID, PersalNo, startdate, Surname, Enddate, LeaveType, Days As String
    Public strLeaveDB, strDBPath As String
    Public strEmisCode As String
    Public strSchoolName As String
    Public strDistrict As String
    Public strAPO As String
    Public strCircuit As String
    Public strSchoolTel As String
    Public strLTSMdb As String
    Public strReportPath As String
    Public strCurrectLocation As String
    Public intFinYear As Integer
    Public intNextFinYear As Integer
    Public strManifestDFrom As String
    Public strManifestDTo As String
    Public intLNoCY As Integer
    Public intLNoPY As Integer
    Public intENoCY As Integer
    Public intENoPY As Integer
    Public dbBudget As Double
    Public dbBudgetStationery As Double
    Public dbGradeRBudget As Double
    Public dbGradeRStationery As Double
    Public dbSpecialBudget As Double
    Public TransferAmount As Double
    ''' <summary>
    ''' These collections are created when the module initialises, so they start empty rather than
    ''' Nothing.
    ''' </summary>
    Public dsLolt As New DataSet
    Public dsPopulation As New DataSet
    Public dsEnforceLOLT As New DataSet
    Public dsLogin As New DataSet
    Public dtReturn As New DataTable
    Public dsLoans As New DataSet
    Public dtPrintReport As New DataTable
    Public dsReport As New DataSet
    Public dsReportContents As New DataSet
    Public boolTransfer As Boolean
    ''' <summary>
    ''' Each name in this list gets its own separate DataTable instance from As New.
    ''' </summary>
    Public dtSD, dtEmp, dtEnrol, dtLurits, dtRD, dtDDD As New DataTable
    Public dtLOLT As New DataTable
    Public dtSchoolResult As New DataTable
    Public dtSchoolList As New DataTable
    Public dtDuplicates As New DataTable
End Module
