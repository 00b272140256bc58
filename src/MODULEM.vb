' Holds the program's shared state as module-level fields: a reference for each form, a VB6-style
' Printer, an en-US culture, numeric format strings, and many fixed-size arrays whose bounds match
' the two box-size constants. Every field is Public and lives for the whole run, so any form or
' routine can read or overwrite it, and nothing here resets or guards them. The two procedures,
' tabon and taboff, walk fixed index ranges of control arrays on several forms and switch TabStop
' on or off. Both dereference the form variables, so those must be assigned before either is
' called. Option Strict Off allows implicit narrowing conversions and late binding, which matters
' for fields declared as Double or Object below.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Globalization
Partial Module MODULEM

    'Constants
    Public Const MAX_GCPS_ON_BOX As Integer = 141

    ''' <summary>
    ''' These two constants match the array bounds used below. In VB an upper bound of 60 gives 61
    ''' slots, numbered 0 to 60, so per-slot arrays such as lpname(60) or lpbusy(60) accept every
    ''' index up to MAX_LPARS_ON_BOX. Likewise nwayeff(141) and CPUSW(141) accept every index up to
    ''' MAX_GCPS_ON_BOX. Changing a constant does not resize those arrays, because their bounds are
    ''' written as literals.
    ''' </summary>
    Public Const MAX_LPARS_ON_BOX As Integer = 60

    ''' <summary>
    ''' These form variables are only declared, so each holds Nothing until other code assigns an
    ''' instance. tabon and taboff read label1, wklnum or LPNUM on many of these forms, and calling
    ''' either one while a variable it uses is still Nothing throws a NullReferenceException.
    ''' </summary>
    Public screen1s_Form As screen1s
    Public screen2s_Form As screen2s

    Public screen3s_Form As screen3s
    Public zconfig_Form As zconfig
    Public zworkl_Form As zworkl
	Public zlparscr_Form As zlparscr
    Public iconfig_Form As iconfig
    Public iworkl_Form As iworkl
    Public ilparscr_Form As ilparscr
    Public WKLDSEL_Form As WKLDSEL
    Public build2_Form As build2 'UPGRADE_NOTE: Form variable build2 was upgraded to build2_Form.
	Public Wprintquest_Form As wprintquest
    Public printquest_Form As printquest
    Public srunfrm2_Form As Srunfrm2
    Public runwizard_Form As runwizard
    Public mirunwiz1_Form As mirunwiz1
    Public incllpar_Form As incllpar
    Public extract_Form As extract
	Public lpnote_Form As lpnote
    Public helpform_Form As helpform


	''' <summary>
	''' A single shared VB6-compatibility Printer from the PowerPacks library, created once when the
	''' module is first used. Every caller draws on the same object, so page state set by one
	''' routine carries over to the next.
	''' </summary>
	Public Printer As New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer

	''' <summary>
	''' Passing False as the second argument ignores the user's regional overrides. Parsing or
	''' formatting with this culture therefore always uses "." as the decimal separator, whatever
	''' the machine's locale settings are.
	''' </summary>
	Public us As New CultureInfo("en-US", False)

	' CM Chain Definitions
	Public zCPbr As New Bridge

    ''' <summary>
    ''' The results are kept at module level, so they outlive any particular build2 form instance
    ''' and stay readable after that form is closed or disposed.
    ''' </summary>
    Public build2_Result_cpu As String
    Public build2_Result_fmips As Double
    Public build2_Result_NCPU As Integer
    Public build2_Result_HiperY As Boolean
    Public build2_Result_LparFile As String
    Public build2_result_zaapFile As String
    Public build2_result_ziipFile As String


    Public myDateString As String = Nothing
    Public myTimeString As String
    ''' <summary>
    ''' These parallel arrays each have bound 8, which gives 9 slots numbered 0 to 8, and the same
    ''' index refers to the same entry in every array. Speeds and CPU counts are stored as String,
    ''' so numeric use needs a conversion; with Option Strict Off that conversion can happen
    ''' implicitly and throws an exception if the text is not a number.
    ''' </summary>
    Public cputablwiz_cpudescr(8) As String
    Public cputablwiz_cpuspeed(8) As String
    Public cputablwiz_numcpus(8) As String
    Public cputablwiz_hiper(8) As String
    Public zcputablwiz_option(8) As String
    Public zcputablwiz_cpudescr(8) As String
    Public zcputablwiz_cpuspeed(8) As String
    Public zcputablwiz_numcpus(8) As String
    Public icputablwiz_option(8) As String
    Public icputablwiz_cpudescr(8) As String
    Public icputablwiz_cpuspeed(8) As String
    Public icputablwiz_numcpus(8) As String
    Public icputablwiz_zAAPonzIIP(8) As Integer
    Public incfgnam(10) As String
    Public outcfgnam(10) As String
    ''' <summary>
    ''' The bound 141 equals MAX_GCPS_ON_BOX, so nwayeff has one slot for each index 0 to 141.
    ''' </summary>
    Public nwayeff(141) As Double
    ''' <summary>
    ''' The New initializers on this line and the others run once, when the module is first used, so
    ''' CPUData_inst, zCPbr, Printer and us exist before any form touches them.
    ''' </summary>
    Public CPUData_inst As New CPUData
    Public cputablwiz_number As Integer
    Public numimages As Integer

    Public Cwkl As String
    Public Cprty As Integer
    Public CFPATH As Double
    Public czfpath As Double
    Public CFPFR As Double
    Public CFARRIV As Double
    Public CFIOR As Double
    Public fstimex As Double
    Public CFERATE As Double
    Public CFIOSRV As Double
    Public cifpath As Double
    Public Cftermx As Integer
    Public CMS As String

    ' other constants (besides the screen colors I've been playing with)
    '
    Public copyflag As Integer
    Public cancelsw As Integer
    Public clcpunum As Integer
    Public clpwt As Double
    Public clpmips As Double
    Public clpname As String
    Public lcopyflag As Integer
    Public ccapsw As String


    '   miscellaneous variables I can't think of a better place for
    '
    Public Const backcol As Double = &H80000005
    Public Const forecol As Double = &HFF0000
    Public Const bluecol As Double = &HFF0000
    Public Const redcol As Double = 255

	'   expected variables needed
	Public adjzfmips As Double
	Public adjfmips As Double
	Public adjifmips As Double
	Public runstopsw As Integer
	Public minrun As Integer
	Public wizind As Integer
	Public wklselected As Integer
	Public lpselected As Integer
	Public mstop As Integer
	Public opfcount As Integer
	Public tabswi As Integer
	Public opfswi As Integer
	Public fshro As Double
	Public numgrowv As Integer
	Public endtime As Double
	Public eoffcp As Integer
	Public eofzcp As Integer
	Public eofgcp As Integer
	Public eoficp As Integer
	Public eofccp As Integer
	Public itemnum As Integer
	Public wizswi As Integer
	Public fdiffmax As Double
	Public icpuz As Integer
	Public rowmatch As Integer
	Public iyrz As Integer
	Public numcpsel As Integer
	Public cptr As Integer
	Public flmax As Double
	Public config As String
	Public FILNM As String
	Public nam As String
	Public namsave As String
	Public namwiz As String
	Public NLCPU1 As Double
	Public srtkey As String
	Public OTHLCPU As Double
	Public OTHMIPS As Double
	Public FOCPU As Double
	Public MODSHR As Double
	Public OTHSHR As Double
	Public FMCPU As Double
	Public OTHUSED As Double
    Public MODUSED As Double
	Public MVSBUSYP As Double
	Public LPBUSYP As Double
	Public numtabw As Integer
	Public numtabr As Integer
	Public DLPAROH As Double
	Public errsw As Integer
	Public gint As Integer
	Public graphnum As Integer
	Public gpend As Integer
	Public fgpx As Double
	Public fgpy As Double
	Public linxa As Double
	Public fg1 As Double
	Public fg2 As Double
	Public linya As Double
	Public fscale As Double
	Public grsw As Integer
    Public numsel As Integer
    Public PFSWITCH As Integer
    Public IOWITCH As Integer
    Public FTIME As Double
    Public multvalue As Double
    Public arrivptr As Integer
    Public FLOGMAX As Double
    Public FLCPULFT As Double
    Public FLOGTMAX As Double
    Public FLOH As Double
    Public FLOGMAXC As Double
    Public FLOGCPU As Double
    Public zFPCPU As Double
    Public FPCPU As Double
    Public iFPCPU As Double
    Public FMPCPU As Double
    Public TIMINT As Integer
    Public fxnint As Double
    Public TIMINTC As Double
    Public nruns As Integer
    Public runsw As Integer
    Public mrunsw As Integer
    Public outnam As String
    Public prsw As Integer
    Public ff4 As Double
    Public ff2 As Double
    Public ff3 As Double
    Public ff5 As Double
    Public ff5z As Double
    Public ff3z As Double
    Public ff3i As Double
    Public ff5i As Double
    Public ff7 As Double
    Public ff6 As Double
    Public ff9 As Double


    'Formats
    Public Const f6 As String = "#####0"
    ''' <summary>
    ''' The leading "#" drops the zero before the point. 0.5 formats as ".5000", and 12.34567
    ''' formats as "12.3457" after rounding to four places.
    ''' </summary>
    Public Const f64 As String = "#.0000"
    Public Const f54 As String = ".0000"
    ''' <summary>
    ''' f63 keeps at least one integer digit and three decimals, so 0.5 formats as "0.500" and
    ''' 7.12345 formats as "7.123".
    ''' </summary>
    Public Const f63 As String = "#0.000"
    ''' <summary>
    ''' f62 keeps at least one integer digit and two decimals, so 0.5 formats as "0.50" and 3.14159
    ''' formats as "3.14".
    ''' </summary>
    Public Const f62 As String = "##0.00"
    Public Const F61 As String = "###0.0"
    Public Const f7 As String = "######0"
    Public Const f72 As String = "###0.00"
    Public Const f82 As String = "####0.00"
    Public Const f1 As String = "0"
    Public Const F2 As String = "#0"
    Public Const f3 As String = "##0"
    ''' <summary>
    ''' f76 has no integer digit placeholder before the point, so 0.25 formats as ".250000". Larger
    ''' values still print their integer part, so 2.5 formats as "2.500000".
    ''' </summary>
    Public Const f76 As String = ".000000"
    Public Const f4 As String = "###0"
    Public Const f5 As String = "####0"
    ''' <summary>
    ''' f93 makes every integer digit optional, so 0.5 formats as ".500" and 1234.5678 formats as
    ''' "1234.568".
    ''' </summary>
    Public Const f93 As String = "#####.000"
    Public Const f51 As String = ""
    Public Const f94 As String = "####.0000"

    'Control
    Public ncput As Integer
    Public screentype As Integer
    Public scrya As Double
    Public scrxa As Double
    Public fsize As Double
    Public numlines As Integer
    Public ccan As Integer
    Public cswi As Integer
    Public fcint As Integer
    Public izAAPonzIIP As Integer
    Public numcals As Integer
    Public FDIFFABS As Double
    Public targnumlpars As Integer
    Public numfmax As Integer
    Public numflds As Integer
    Public BCOUNT As Integer
    Public fcplast As Double
    Public seldate As String
    Public seltime As String
    Public selsysid As String
    Public sellpbsy As Double
    Public seltotbsy As Double
    Public numxcpus As Integer
    Public SAVEITN As Double
    Public cpbusy As Double
    Public istep As Integer
    Public wcount As Integer
    Public uncapt As Double
    Public selcol As Integer
    Public goalswi As Integer
    Public selrow As Double
    Public lpfname As String
    Public wkfname As String
    Public totcpu As Double
    Public CHGSW As Integer
    Public mcptr As Integer
    Public flcount As Integer
    Public totifacpu As Double
    Public totiipcpu As Double
    Public rmfinfn As String
    Public rmfout1f As String
    Public rmfout4f As String
    Public rmfout2f As String
    Public rmfout3f As String
    Public rmfout5f As String
    Public ipsname As String
    Public icsname As String
    Public numofcps As Integer
    Public numofzaaps As Integer
    Public numofziips As Integer
    Public sysidsw As Integer
    Public sysidfilt As String
    Public SELSEC As Double
    Public BSEC As Double
    Public numbat As Integer
    Public numlps As Integer
    Public lpselect As String
    Public xshrsw As Integer
    Public shrsw As Integer
    Public dedsw As Integer
    Public dirpath As String
    Public drivepath As String
    Public dirsw As Integer
    Public cpsw As Integer
    Public hlpsw As Integer
    Public lpselnum As Integer
    Public lpselnm As String
    Public timfiltsw As Integer
    Public tim1targ As Double
    Public tim2targ As Double
    Public dat1mmtarg As Integer
    Public datfiltsw As Integer
    Public dat2mmtarg As Integer
    Public dat1ddtarg As Integer
    Public dat2ddtarg As Integer
    Public dat1yytarg As Integer
    Public dat2yytarg As Integer
    Public timact As Double
    Public fshrtsl As Double
    Public lpmipsptr As Integer
    Public targnumcpu As Integer
    Public FLOGPCPU As Double
    Public NUMLINTA As Integer
    Public NUMLINTD As Integer
    Public diff As Double
    Public LASSIGN As Integer
    Public LASSCNT As Double
    Public FASSIGN As Double
    Public batsw As Integer
    Public batcntr As Integer
    Public dmmips As Double
    Public dtmips As Double
    Public domips As Double
    Public dmbsy As Double
    Public dtbsy As Double
    Public dobsy As Double
    Public g2y1 As Double
    Public g2x1 As Double
    Public g2x2 As Double
    Public g2y2 As Double
    Public g2colf As Double
    Public g2colo As Double
    Public htwkl2 As Integer
    Public htrun As Integer
    Public startw As Integer
    Public lpcancel As Integer
    Public shrpool As Integer
    Public lpseltyp As String
    Public zfloh As Double
    Public refrsw As Integer
    Public gdeccnt As Integer
    Public zdeccnt As Integer
    Public ideccnt As Integer
    Public zfshro As Double
    Public ifshro As Double
    Public zdiff As Double
    Public znumlps As Integer
    Public zshrsw As Integer
    Public zlpselect As String
    Public xlpselect As String
    Public iaapsw As Integer
    Public ifloh As Double
    Public idiff As Double
    Public inumlps As Integer
    Public ishrsw As Integer
    Public ilpselect As String
    Public eofcp As Integer
    Public cp3kdrive As String
    Public cp3kdir As String
    Public ifdiffmax As Double
    Public iDLPAROH As Double
    Public iuncapt As Double
    Public iplpbsy As Double
    Public iptotbsy As Double
    Public iflmax As Double
    Public gpzpsw As Integer
    Public zuncapt As Double
    Public zplpbsy As Double
    Public zptotbsy As Double
    Public zflmax As Double
    Public bzhonor As Integer
    Public bzaapsw As Integer
    Public bziipsw As Integer
    Public bzfmips As Double
    Public bzcpu As String
    Public bzncpu As Integer
    Public bifmips As Double
    Public bicpu As String
    Public bincpu As Integer
    Public bihonor As Integer
    Public ifasw As Integer
    Public zfdiffmax As Double
    Public zDLPAROH As Double
    Public wzaapsw As Integer
    Public GMBUSY As Double
    Public GTBUSY As Double
    Public GMLBUSY As Double
    Public ZMBUSY As Double
    Public ZTBUSY As Double
    Public ZMLBUSY As Double
    Public IMBUSY As Double
    Public ITBUSY As Double
    Public IMLBUSY As Double
    Public saveits As String
    Public snumlpars As Integer
    Public totlpars As Integer
    Public lpend As Integer
    Public targcpu As String
    Public targmips As Double
    Public numzlp As Integer
    Public iipsw As Integer
    Public numilp As Integer
    Public testlp1 As String
    Public zapgcount As Integer
    Public zipgcount As Integer
    Public savcpsel As Integer
    Public FRPINTC As Double
    Public ftimex As Double
    Public maxnas As Integer
	Public mlpars As Integer
	Public mlpold As Integer
    '   CPBUSYp
    '   ZAAP
    Public zmlpars As Integer
    Public zNLCPU1 As Double
    Public zoutsw As Integer
    '   ZIIP
    Public imlpars As Integer
    Public iNLCPU1 As Double
    Public ioutsw As Integer
    '   Both ZIIP and ZAAP dont change status until all CPs are ready
    Public zAAPonzIIP As Integer
    Public title As String
    Public cpu As String
    Public FTOTIM As Double
    Public FINTER As Double
    Public FRPINT As Double
    '   GCP
    Public fmips As Double
    Public NCPU As Integer
    Public FPFSRV As Double
    Public FESRV As Double
    Public nas As Integer
    Public nlpars As Integer
    Public FLPAROH As Double
    '   ZAAP
    Public zaapsw As Integer
    Public ZCPU As String
    Public zfmips As Double
    Public zncpu As Integer
    Public znlpars As Integer
    Public zcross As Integer
    Public zhonor As Integer
    Public zFLPAROH As Double
    '   ZIIP
    Public ziipsw As Integer
    Public ICPU As String
    Public ifmips As Double
    Public incpu As Integer
    Public inlpars As Integer
    Public ihonor As Integer
    Public iFLPAROH As Double
    Public hypthr As String
    Public cp_flname As String
    '   Other variables used to carry values
    Public ans As Integer
    Public vers As Integer
    Public helpcap As String

    '
    ' Variable used to check Validation is complete 
    Public flagRunSimFormShown As Integer
    Public fcputot As Double
    Public zfcputot As Double
    Public ifcputot As Double
    Public FCPULEFT As Double
    Public zFCPULEFT As Double
    Public iFCPULEFT As Double
    Public FLCPULEFTM As Double
    Public zFLCPULEFTM As Double
	Public iFLCPULEFTM As Double
	Public fcputotm As Double
	Public zfcputotm As Double
	Public ifcputotm As Double
	''' <summary>
	''' Starts as False and is not changed anywhere in this module.
	''' </summary>
	Public cp_Build_Read As Boolean = False

	Public mgrowv(5) As Double
	Public ogrowv(5) As Double
	Public cpnam(8) As String

	''' <summary>
	''' Bounds (60, 12) give 61 rows by 13 columns. The row index follows the same 0 to 60 slot
	''' range as the other arrays sized by MAX_LPARS_ON_BOX.
	''' </summary>
	Public lpgrowth(60, 12) As Double
	''' <summary>
	''' cpu4 has 21 rows by 241 columns. Its second index shares the 0 to 240 range of cpu4tot, data
	''' and tima, so column j of cpu4 lines up with element j of those three arrays.
	''' </summary>
	Public cpu4(20, 240) As Double
	Public cpu4tot(240) As Double
	Public data(240) As String
	Public tima(240) As String
	Public lpadjust(60) As Double
	Public prtyptr(40) As Integer
	Public grpnum(40) As Integer
	Public qlnk(40) As Integer

	Public NFIRST(40) As Integer
	Public NLAST(40) As Integer
	Public FDMY(100) As Double
	Public FCORRECT(40, 3) As Double
	Public FK1(40) As Double
	Public FK2(40) As Double
    Public feleft(40) As Double
    Public FEINTER(40) As Double
    Public fgplast(4) As Double
    Public gsel(4) As Integer
    Public gcol(4) As Integer
	Public PFLNK(10) As Integer
	''' <summary>
	''' CPUSW and fcput use bound 141, matching MAX_GCPS_ON_BOX, while the arrays with bound 40
	''' nearby cover indices 0 to 40 only. Using one index variable for both kinds of array works
	''' only while it stays at 40 or below.
	''' </summary>
	Public CPUSW(141) As Double
	Public FLAST(40) As Double
	Public fcput(141) As Double
	Public FLASP(40) As Double
	Public FPFTM(40) As Double
	Public nq(40) As Integer

	Public NQINTR(40) As Integer
	Public aqlen(40) As Integer
	Public fcpuas(40) As Double
	Public FXRTOT(40) As Double
	Public FPFTOT(40) As Double
	Public NSTATE(40) As Integer
	Public FSCPU(40) As Double
	''' <summary>
	''' A two-dimensional Double array with bounds (40, 400) holds 41 × 401 = 16,441 elements, about
	''' 131,528 bytes. The several arrays of this shape here and in the z- and i-prefixed groups are
	''' all allocated up front, when the module first loads.
	''' </summary>
	Public FIOLEFT(40, 400) As Double
	Public FIOCP(40) As Double
	''' <summary>
	''' Unlike its Double neighbors, this array holds Object. Each number stored in it is boxed, and
	''' arithmetic on its elements is late-bound at run time, which Option Strict Off permits.
	''' </summary>
	Public FIOCPLFT(40, 400) As Object
	Public FIOTIME(40) As Double
	Public FRESPC(40) As Double
	Public FETIME(40) As Double
	Public FIOTMC(40) As Double
	Public FQLEN(40) As Double
	Public LNK(40) As Integer
	Public FLNLEFT(10) As Double
	Public LNKPFSW(10) As Integer
	Public LPFDELAY(10) As Double
	Public LPFTM(10) As Double
	Public FCPUR(40) As Double
	Public NP(40) As Integer
	Public NMTSK(40) As Integer
	Public NQTOT(40) As Integer
	''' <summary>
	''' NSTATEMT, FPFTMT, FAVAILMT, FSCPUMT and FSRUMT share bounds (40, 400), so a single pair of
	''' indices addresses matching cells in all five.
	''' </summary>
	Public NSTATEMT(40, 400) As Integer
	Public FPFTMT(40, 400) As Double
	Public FAVAILMT(40, 400) As Double
	Public FPFDELAY(40) As Double
	Public FSCPUMT(40, 400) As Double
	Public FSRUMT(40, 400) As Double
	Public FLLMIPS(60) As Double
	Public FLGMIPS(60) As Double
	Public FWTS(60) As Double
	Public CPMODEL(100) As String
	Public FCPUMIPS(100) As Double
	Public NPROC(100) As Integer
	Public hlparray(900) As String
	''' <summary>
	''' mrunnam and mrunzAAPonzIIP share bound 2400, giving 2,401 parallel slots, one name and one
	''' Integer per index.
	''' </summary>
	Public mrunnam(2400) As String
	Public mrunzAAPonzIIP(2400) As Integer
	Public fctarg(40) As Double
	Public fmaxd(40) As Double
	''' <summary>
	''' The b-prefixed arrays with bound 200 are parallel, 201 slots each, so one index picks the
	''' same entry's sysid, date, time, description and numeric columns across all of them.
	''' </summary>
	Public bsysid(200) As String
	Public bdate(200) As String
	Public btime(200) As String
	Public BDESC(200) As String
	Public BPGN(200) As Integer
	Public BPER(200) As Integer
	Public BPRTY(200) As Integer
	Public BCPU(200) As Double
	Public BTOT(200) As Double
	Public BIFACPU(200) As Double
	Public BIFA(200) As Double
	Public BIIPCPU(200) As Double
	Public BIIP(200) As Double
	Public BCUM(200) As Double
	Public bmpl(200) As Double
	Public bxper(200) As Double
	Public bserv(200) As String
	Public title_flds(120) As String
	Public flds(120) As String
	Public BTYPE(200) As String
	Public SORTK(200) As String
	Public BSERVCL(200) As String
	Public mdate(200) As String
	Public mtime(200) As String
	Public bdresp(200) As Double
	''' <summary>
	''' brestf adds a second dimension of 0 to 10, giving 11 values for each of the 201 entries
	''' indexed like the other b-prefixed arrays.
	''' </summary>
	Public brestf(200, 10) As Double
	Public bsschrt(200) As Double
	Public bptr(40) As Integer
	Public lptype(60) As String
	''' <summary>
	''' These twelve arrays share bound 1200. The r-prefixed ones mirror pgnt, pert, descrt and
	''' prtyt element for element, so an index copied from one set is valid in the other.
	''' </summary>
	Public pgnt(1200) As Integer
	Public pert(1200) As Integer
	Public descrt(1200) As String
	Public prtyt(1200) As Integer
	Public rpgnt(1200) As Integer
	Public rpert(1200) As Integer
	Public rdescrt(1200) As String
	Public rprtyt(1200) As Integer
	Public srvt(1200) As String
	Public importt(1200) As Integer
	Public rept(1200) As String
	'   Array to write setup file for the zAAPS avoiding runsimform2
	Public ZTARGNUMCPU(8) As Integer
	Public iTARGNUMCPU(8) As Integer
	Public lpfwt(60) As Double
	Public lpfmips(60) As Double
	Public mtarget(40) As Double
	Public bmplint(40) As Integer
	Public bmplfr(40) As Integer
	Public bmplnow(40) As Integer
	Public dlcpu(60) As Double
	Public dlpwt(60) As Double
	Public dlpname(60) As String
	Public dlpmips(60) As Double
	Public dlpcap(60) As String
	Public g2col(40) As Double
	Public gcolptr(40) As Double
	Public calibsw(40) As Integer
	Public zlptype(60) As String
	Public znumlcpu(60) As Double
	Public lpbusy(60) As Double
	Public plcp(60) As Double
	Public pwt(60) As Double
	Public pcap(60) As String
	Public zfllmips(60) As Double
	Public zlpfmips(60) As Double
	Public zlpfwt(60) As Double
	''' <summary>
	''' The z-prefixed arrays repeat the sizes of the unprefixed ones, for example ZCPUSW(141)
	''' alongside CPUSW(141), and the i-prefixed group further down does the same. A bound changed
	''' in one group has to be changed in the matching arrays of the other groups.
	''' </summary>
	Public ZCPUSW(141) As Double
	Public zfcput(141) As Double
	Public zfcorrect(40) As Double
	Public zFLAST(40) As Double
	Public zfcpuas(40) As Double
	Public zfcpur(40) As Double
	Public ilptype(60) As String
	Public ilpname(60) As String
	Public inumlcpu(60) As Double
	Public flpname(60) As String
	Public cflpname(60) As String
	Public ifllmips(60) As Double
	Public ilpfmips(60) As Double
	Public ilpfwt(60) As Double
	Public iCPUSW(141) As Double
	Public ifcput(141) As Double
	Public ifcorrect(40) As Double
	Public iFLAST(40) As Double
	Public ifcpuas(40) As Double
	Public ifcpur(40) As Double
	'   Array to write zAAP iIP configuration files
	Public imtarget(40) As Double
	Public idlpcap(60) As String
	Public idlcpu(60) As Double
	Public idlpwt(60) As Double
	Public idlpmips(60) As Double
	Public idlpname(60) As String
	Public icalibsw(40) As Integer
	Public ifctarg(40) As Double
	Public ifmaxd(40) As Double
	Public iFAVAILMT(40, 400) As Double
	Public iFSCPUMT(40, 400) As Double
	Public favail(40) As Double
	Public zfscpu(40) As Double
	Public ifscpu(40) As Double
	Public iFSRUMT(40, 400) As Double
	'   Array to write zAAP configuration files
	Public zFSRUMT(40, 400) As Double
	Public zFAVAILMT(40, 400) As Double
	Public zFSCPUMT(40, 400) As Double
	Public zcalibsw(40) As Integer
	Public zfctarg(40) As Double
	Public zfmaxd(40) As Double
	Public zmtarget(40) As Double
	Public zdlpcap(60) As String
	Public zdlcpu(60) As Double
	Public zdlpwt(60) As Double
	Public zdlpmips(60) As Double
	Public zdhonor(60) As Integer
	Public zdlpname(60) As String
	Public dlpzhonor(60) As Integer
	Public dlpihonor(60) As Integer
	Public sellpname(60) As String
	Public sellparbsy(60) As Double
	Public milpname(60) As String
	Public mimips(60) As Double
	Public idhonor(60) As Integer
	Public zmimips(60) As Double
	Public zmilpname(60) As String
	Public zlpnms(60) As String
	Public zlpbusy(60) As Double
	Public miimagenam(10) As String
	Public zaapwiz(8) As Integer
	Public basename(10, 8) As String 'include zAAPs and zIIPs
	Public imimips(60) As Double
	Public imilpname(60) As String
	Public ziipwiz(8) As Integer
	Public ilpnms(60) As String
	Public ilpbusy(60) As Double
	Public iaapwiz(8) As Integer
	Public totnew(40) As Double
	Public totpl(40) As Double
	Public ztotnew(40) As Double
	Public ztotpl(40) As Double
	Public itotnew(40) As Double
	Public itotpl(40) As Double

	''' <summary>
	''' This group has bound 41, so it takes indices 0 to 41, one more than the per-entry arrays
	''' with bound 40, such as zfpath(40) and ifpath(40).
	''' </summary>
	Public efprty(41) As Integer
	Public fterms(41) As Double
	Public wkl(41) As String
	Public fprty(41) As Integer
	Public FPATH(41) As Double 'cpath
	Public FARRIV(41) As Double
	Public FIOR(41) As Double
	Public FPFR(41) As Double
	Public FIOSRV(41) As Double
	Public FERATE(41) As Double
	Public ftermx(41) As Double
	Public MS(41) As String
	''' <summary>
	''' The arrays with bound 60 from here on are indexed by the same slot number, 0 to 60, matching
	''' MAX_LPARS_ON_BOX.
	''' </summary>
	Public lpname(60) As String
	Public NLCPU(60) As Double
	Public NWTS(60) As Double 'changed size from 40 to 60 when frm2runsim errors arised in 2005
	Public FLMIPS(60) As Double
	Public capsw(60) As String
    '   ZAAP
    Public zfpath(40) As Double 'czfpath
    Public zlpname(60) As String
    Public zNLCPU(60) As Double
    Public zNWTS(60) As Double
    Public zFLMIPS(60) As Double
    Public zcapsw(60) As String
    '   ZIIP
    Public ifpath(40) As Double 'cifpath
    Public iNLCPU(60) As Double
    Public iNWTS(60) As Double
	Public iFLMIPS(60) As Double
	Public icapsw(60) As String
	Public flcputot(60) As Double
	Public zflcputot(60) As Double
	Public iflcputot(60) As Double

	Public flcputotint(60) As Double
	Public zflcputotint(60) As Double
	Public iflcputotint(60) As Double
	Public scorelp(60) As Double
	Public lporder(60) As Integer
	Public fextramips(60) As Double
	Public zlporder(60) As Integer
	Public zfextramips(60) As Double
	Public ilporder(60) As Integer
	Public ifextramips(60) As Double


	''' <summary>
	''' Sets TabStop to True on fixed index ranges of the label1, wklnum and LPNUM control arrays on
	''' the screen, config, workload and lpar forms. Each range must lie within the control array on
	''' that form, or the indexer fails at run time. For example, wklnum 0 to 19 assumes 20
	''' controls.
	''' </summary>
	Public Sub tabon()
		Dim c As Integer
		' This loop starts at 1, not 0, so screen1s label1(0), if it exists, keeps whatever
		' TabStop it already had.
		For c = 1 To 12
			screen1s_Form.label1(c).TabStop = True
		Next c
		For c = 0 To 10
			screen2s_Form.label1(c).TabStop = True
		Next c
		For c = 0 To 19
			screen2s_Form.wklnum(c).TabStop = True
		Next c
		For c = 0 To 6
			screen3s_Form.label1(c).TabStop = True
		Next c
		For c = 0 To 14
			screen3s_Form.LPNUM(c).TabStop = True
		Next c
		For c = 0 To 5
			zconfig_Form.label1(c).TabStop = True
		Next c
		For c = 0 To 5
			iconfig_Form.label1(c).TabStop = True
		Next c
		For c = 0 To 2
			zworkl_Form.label1(c).TabStop = True
		Next c
		For c = 0 To 19
			zworkl_Form.wklnum(c).TabStop = True
		Next c
		For c = 0 To 2
			iworkl_Form.label1(c).TabStop = True
		Next c
		For c = 0 To 19
			iworkl_Form.wklnum(c).TabStop = True
		Next c
		For c = 0 To 6
			zlparscr_Form.label1(c).TabStop = True
		Next c
		For c = 0 To 14
			zlparscr_Form.LPNUM(c).TabStop = True
		Next c
		For c = 0 To 6
			ilparscr_Form.label1(c).TabStop = True
		Next c
		For c = 0 To 14
			ilparscr_Form.LPNUM(c).TabStop = True
		Next c
		'
		For c = 0 To 6
		Next c
		For c = 0 To 7
		Next c
	End Sub

	''' <summary>
	''' Sets TabStop to False on control arrays of the same forms that tabon enables. Each form
	''' variable it touches must already hold an instance, and each index range must exist on that
	''' form.
	''' </summary>
	Public Sub taboff()
		Dim c As Integer
		For c = 1 To 12
			screen1s_Form.label1(c).TabStop = False
		Next c
		For c = 0 To 10
			screen2s_Form.label1(c).TabStop = False
		Next c
		For c = 0 To 19
			screen2s_Form.wklnum(c).TabStop = False
		Next c
		For c = 0 To 6
			screen3s_Form.label1(c).TabStop = False
		Next c
		For c = 0 To 14
			screen3s_Form.LPNUM(c).TabStop = False
		Next c
		For c = 0 To 5
			zconfig_Form.label1(c).TabStop = False
		Next c
		For c = 0 To 6
			zworkl_Form.label1(c).TabStop = False
		Next c
		For c = 0 To 5
			iconfig_Form.label1(c).TabStop = False
		Next c
		For c = 0 To 6
			iworkl_Form.label1(c).TabStop = False
		Next c
		For c = 0 To 19
			zworkl_Form.wklnum(c).TabStop = False
		Next c
		For c = 0 To 19
			iworkl_Form.wklnum(c).TabStop = False
		Next c
		For c = 0 To 6
			zlparscr_Form.label1(c).TabStop = False
		Next c
		For c = 0 To 14
			zlparscr_Form.LPNUM(c).TabStop = False
		Next c
		For c = 0 To 6
			ilparscr_Form.label1(c).TabStop = False
		Next c
		For c = 0 To 14
			ilparscr_Form.LPNUM(c).TabStop = False
		Next c
		'
		For c = 0 To 6
		Next c
		For c = 0 To 7
		Next c
	End Sub
End Module
