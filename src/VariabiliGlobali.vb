' Holds the program's shared state as public module fields: masonry wall inputs and results,
' column inputs and results, Word export handles and flags, and rectangular section values. A
' Module's members are shared and visible across the whole project without qualification, so any
' code can read or overwrite them, and a value is only as current as the last routine that
' assigned it. Only the two culture settings are initialized here, so numeric fields start at
' zero, Booleans at False and the Word objects at Nothing until some code sets them.
Imports Microsoft.VisualBasic.FileIO
Imports Word = Microsoft.Office.Interop.Word


Imports System.Globalization
Imports System.Threading.Thread

Module VariabiliGlobali
    ''' <summary>
    ''' Kept as a plain string; nothing here links it to the culture below, which is built
    ''' separately.
    ''' </summary>
    Public lang As String = "es-ES"
    ''' <summary>
    ''' Passing True lets the user's Windows regional overrides replace the it-IT defaults, so
    ''' formatting and parsing (for example the decimal separator, a comma by default for it-IT) can
    ''' vary between machines.
    ''' </summary>
    Public culture As CultureInfo = New CultureInfo("it-IT", True)

    'Parametri Muratura 
    Public fm_Global As Double
    Public tau0_Global As Double
    Public EM_Global As Double
    Public G_Global As Double
    Public w_Global As Double
    Public FC_Global As Double
    Public Sep As Short
    Public SepC As Short
    Public tw_Global As Double
    Public Hw_Global As Double
    Public Lw_Global As Double
    Public Heff_Global As Double
    Public Med_Global As Double
    Public Ned_Global As Double
    Public Ved_Global As Double
    Public Msdtop_Global As Double
    Public Msdbase_Global As Double
    Public Nsdtop_Global As Double
    Public Nsdbase_Global As Double
    Public fT_Global As Double
    Public Ef_Global As Double
    Public epsu_Global As Double
    Public An_Global As Double
    Public DM_Global As Double
    Public nl_Global As Integer
    Public tf_Global As Double
    Public eta_Global As Double
    Public df_Global As Double
    Public tmat_Global As Double
    Public Vt_Global As Double
    Public Vtc_Global As Double
    Public Vtr_Global As Double
    Public Vtf_Global As Double
    Public Mrd_Global As Double
    Public Mrd0_Global As Double
    Public yn0_Global As Double
    Public yn_Global As Double
    Public M0dtop_Global As Double
    Public M0dbase_Global As Double
    Public Mrdtop_Global As Double
    Public Mrdbase_Global As Double
    Public Vrdmtop_Global As Double
    Public Vrdmbase_Global As Double
    Public VsdRib_Global As Double
    Public Mldtop_Global As Double
    Public Mldbase_Global As Double

    'Parametri Colonnare
    Public bCol_Global As Double
    Public hCol_Global As Double
    Public DCol_Global As Double
    Public HwCol_Global As Double
    Public AmCol_Global As Double
    Public FCCol_Global As Double
    Public fmdCol_Global As Double
    Public gmCol_Global As Double
    Public rcCol_Global As Double
    Public tauCol_Global As Double
    Public ECol_Global As Double
    Public GCol_Global As Double
    Public wCol_Global As Double
    Public DiamCol_Global As Double
    Public AmCCol_Global As Double
    Public NsdCol_Global As Double
    Public NrmdCol_Global As Double
    Public NrmcdCol_Global As Double
    Public NRmdCCol_Global As Double
    Public NrmcdCCol_Global As Double
    Public EfCol_Global As Double
    Public tfCol_Global As Double
    Public epsufCol_Global As Double
    Public etaCol_Global As Double
    Public tmatCol_Global As Double
    Public fcmatCol_Global As Double
    Public nfCol_Global As Double
    Public nsrete_Global As Double

    'Variabili Esportazione
    Public oWord As Word.Application
    Public oDoc As Word.Document
    ''' <summary>
    ''' These export flags are False until set.
    ''' </summary>
    Public oColonne As Boolean
    Public oPareti As Boolean
    Public oRettSez As Boolean
    Public openWord As Boolean

    'Parametri Muratura rettangolare
    Public romat_Global As Double
    Public kmat_Global As Double
    Public epsudrid_Global As Double
    Public fl_Global As Double
    Public fleff_Global As Double

    ''' <summary>
    ''' Like the other numeric fields, these start at zero until a calculation assigns them.
    ''' </summary>
    Public k_Global As Double
    Public fmcd_Global As Double
    Public kh_Global As Double
    Public NmrcdRect_Global As Double

    ''' <summary>
    ''' The sets suffixed 1 and 2 mirror each other field for field.
    ''' </summary>
    Public yn1_global As Double
    Public M1d_global As Double
    Public Mrd1_global As Double
    Public em1_global As Double
    Public yn2_global As Double
    Public M2d_global As Double
    Public Mrd2_global As Double
    Public em2_global As Double

End Module
