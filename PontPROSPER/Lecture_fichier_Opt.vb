' Holds the global state of a quote being built or loaded, made of fixed-layout record structures
' for costs, machines, methods, paper, subcontracting, solutions and synthesis lines, plus many
' shared arrays and scalars, and the routines that reset and fill that state. RazVarDevis clears
' the quote state and then calls Raz_brochage and RazClient. LireOpt0 reads a client and header
' file line by line into the scalar fields, and it depends on Niveau_Version already holding the
' file's level. LireOpt1 reads the quote header to set NBCOMP, Niveau_Version, AJOUR, CDEF and
' SYNT; when AJOUR is 1 it leaves file number 9 open and positioned so that LireOpt2 can read the
' cost and synthesis records and close it. All three readers share file number 9 and
' Niveau_Version, which selects the record layout, and each one sets AJOUR to 0 and shows a
' message when reading fails.
Option Strict Off
Option Explicit On

Module Lecture_fichier_Opt

    ''' <summary>
    ''' Upper component index used by the ink loop in RazVarDevis; the arrays dimensioned with 6
    ''' below use the same bound, and index 0 is also allocated because VB arrays start at 0.
    ''' </summary>
    Public Const MAXCOMP As Short = 6
    Public Const MAXMETHODES As Short = 600

    ''' <summary>
    ''' One detailed cost line as read by LireOpt2. Each value has an OLD twin; files below level
    ''' 115 (117 for TX) do not store it, so LireOpt2 copies the current value into it.
    ''' </summary>
    Structure COUTDEF
        ''' <summary>
        ''' Fixed-width text fields are declared as Char() and filled from strings, which relies on
        ''' Option Strict Off for the implicit conversion.
        ''' </summary>
        <VBFixedString(40), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=40)> Public lib_Renamed As Char()
        Public q As Single
        Public V As Single
        Public TP As Single
        Public qOLD As Single
        Public VOLD As Single
        Public TPOLD As Single
        Public TXOLD As Single
        Public TX As Single
        Public FIX_Renamed As Single
        Public VAR As Single
        Public FIXOLD As Single
        Public VAROLD As Single
        Public TOT As Single
        ''' <summary>
        ''' Declared as Double, yet LireOpt2 applies integer division and Mod to it when reading
        ''' very old files.
        ''' </summary>
        Public FLAG As Double
        <VBFixedString(4), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public CODE As Char()
        <VBFixedString(5), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Public GRSYNTH As Char()
    End Structure
    Public Structure COUTS
        Dim CTPLI, CTTYP, CTIMP1, CTIMP2, CTMONT, CTPAP, CTMAT, CTMASINI, CTMASFIN, CTTOTAL, QFPS As Single
    End Structure
    Structure ELEMENT
        Dim NCOMP As Short
        <VBFixedString(3), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public TP As Char()
        Dim NPAGES, NPAGES2, q, R, D, DC, g, gr As Short
        Dim FLAG, SOL1, SOL2, SOLHP1, SOLHP2, SOLHP As Short
        Dim NPBROCH As Short
        Dim BROCH As Single
    End Structure
    Structure MACHINE
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public TP As Char()
        <VBFixedString(4), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public CM As Char()
        <VBFixedString(20), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=20)> Public lib_Renamed As Char()
        Dim TXHCAL As Single
        Dim margefix As Short
        Dim TXHROUL As Single
        Dim margevar As Short
        <VBFixedString(4), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public SECMAIN As Char()
        Dim TXHMAIN As Single
        Dim MARGEMAIN As Short
        Dim NG As Short
        Dim XMIN, YMIN, XMAX, YMAX As Short
        Dim XSTD, YSTD, TOL, GRMIN, GRMAX As Short
        Dim TPMARG, TPCAL, TPLAV As Single
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public Q1 As Char()
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public Q2 As Char()
        Dim VM As Single
        <VBFixedString(36), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=36)> Public V1 As Char()
        <VBFixedString(20), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=20)> Public c1 As Char()
        <VBFixedString(24), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=24)> Public V2 As Char()
        <VBFixedString(20), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=20)> Public c2 As Char()
        <VBFixedString(18), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=18)> Public V3 As Char()
        <VBFixedString(20), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=20)> Public C3 As Char()
        Dim QPASCAL1, QPASCAL1_ENV As Single
        Dim QPASCAL2, QPASCAL2_ENV As Single
        Dim TXPASROUL, TXPASROUL_ENV As Single
        <VBFixedString(18), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=18)> Public A1 As Char()
        <VBFixedString(18), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=18)> Public A2 As Char()
        <VBFixedString(22), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=22)> Public A3 As Char()
        <VBFixedString(18), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=18)> Public A4 As Char()
        <VBFixedString(4), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public sec As Char()
        <VBFixedString(3), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public FL As Char()
        Dim Pr1 As Single
        Dim PR2 As Single
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public GRNOIR As Char()
        Dim TCOP1, TCOP2 As Single
        '---------------------------
        ' Ajouté le 27/07/13 pour gérer le comptage des roulages dans le cas où un roulage doit être effectué avec un ensemble 
        ' pour lequel il est nécessaire de réaliser un calage préalable au tirage.
        ' cette option a été ajoutée à la demande d'un client confronté à ce besoin.
        ' l'option est activée via la machine en cochant une case 'Compter le(s) roulage de calage'
        Dim COMPTER_ROULE_CALAGE As Boolean 'ce flag indique qu'il y a correction à apporter au nombre de roulage (NR) pour la machine roulante
        '---------------------------
    End Structure

    ''' <summary>
    ''' Unlike the other records, its label is a variable-length String rather than a fixed-width
    ''' field.
    ''' </summary>
    Public Structure MODEPLIAGE
        Dim NPAGES As Short
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public TP As Char()
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public MULTIP As Char()
        Dim CROISE As Short
        Dim PARAL As Short
        Dim ROULES As Short
        Dim CXF As Short
        Dim CRX As Short
        Dim CDX As Short
        Dim CYF As Short
        Dim CRY As Short
        Dim SENS As Short
        Dim GRMAX As Short
        Dim lib_Renamed As String
    End Structure

    ''' <summary>
    ''' AJUSTMETH treats an entry whose NCOMP is 0 as empty when it trims the end of METH.
    ''' </summary>
    Structure METHODE
        Dim NCOMP As Short
        <VBFixedString(4), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public CM1 As Char()
        Dim NG1 As Short
        <VBFixedString(4), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public CM2 As Char()
        Dim NG2 As Short
        Dim NTC As Short
        Dim NP1R, V1R, NP2R, V2R, NP1V, V1V, NP2V, V2V As Short
        Dim BASC, RETIR, N1, N2, XMIN, YMIN, XMAX, YMAX, PP, FP, BC As Short
        Dim GAMMA As Single
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public PERF As Char()
        Dim TPCOP As Single
        Dim FLAG As Short
        Dim EPAISSEUR_MINI As Integer
        Dim EPAISSEUR_MAXI As Integer
    End Structure
    Structure PAPIER
        <VBFixedString(14), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=14)> Public CARACT As Char()
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public GRP As Char()
        Dim CENCR As Single
        Dim MACULE, U1, U2, U3 As Short
        <VBFixedString(60), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=60)> Public TR As Char()
        <VBFixedString(60), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=60)> Public SF As Char()
        <VBFixedString(48), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=48)> Public PQ As Char()
        <VBFixedString(70), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=70)> Public PST As Char()
        <VBFixedString(70), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=70)> Public PFAB As Char()
        <VBFixedString(96), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=96)> Public Pr As Char()
        <VBFixedString(65), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=65)> Public PR6 As Char()
        Dim TarifEnEuros As Boolean
        Dim EPAISSEUR As Integer
    End Structure

    Structure SOUSTRAIT
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public TP As Char()
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public gr As Char()
        <VBFixedString(4), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public CST As Char()
        <VBFixedString(6), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=6)> Public CodeFourn As Char()
        Dim MARGE As Short
        Dim MINFAC As Single
        Dim XMIN, YMIN, XMAX, YMAX As Short
        Dim CTMARG, CTCAL, QPASCAL, TXPASROUL As Single
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public QUEST As Char()
        Dim MAJOR1 As Short
        Dim MAJOR2 As Short
        Dim UNITCT As Short
        <VBFixedString(35), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=35)> Public V1 As Char()
        <VBFixedString(48), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=48)> Public c1 As Char()
        <VBFixedString(35), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=35)> Public V2 As Char()
        <VBFixedString(48), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=48)> Public c2 As Char()
        <VBFixedString(42), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=42)> Public V3 As Char()
        <VBFixedString(24), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=24)> Public C3 As Char()
        <VBFixedString(24), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=24)> Public CODETRANS As Char()
        Dim COEFITALIEN As Single
        Dim TarifEnEuros As Boolean
    End Structure

    ''' <summary>
    ''' Also the type of BROCH, which Raz_brochage resets field by field, and of the STCOMP_Renamed
    ''' grid that RazVarDevis clears.
    ''' </summary>
    Structure STCOMP
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public FLAG As Char()
        <VBFixedString(5), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Public CODE As Char()
        Dim CTFIX, CTVAR As Single
        Dim PASSEFIX, PASSEVAR As Short
    End Structure

    ''' <summary>
    ''' One synthesis line read by LireOpt2; VTFIXOLD and VTVAROLD come from the file only at level
    ''' 111 or above.
    ''' </summary>
    Structure SYNTH
        <VBFixedString(5), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Public gr As Char()
        <VBFixedString(25), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=25)> Public lib_Renamed As Char()
        Dim TPFIX As Single
        Dim TPVAR As Single
        Dim FIX_Renamed As Single
        Dim VAR As Single
        Dim margefix As Short
        Dim margevar As Short
        Dim VTFIX As Double
        Dim VTFIXOLD As Double
        Dim VTVAR As Double
        Dim VTVAROLD As Double
        Dim TOTVT As Double
        Dim MODIFTPFIX As Short
        Dim MODIFTPVAR As Short
        Dim MODIFFIX As Short
        Dim MODIFVAR As Short
        Dim MODIFMARGEFIX As Short
        Dim MODIFMARGEVAR As Short
        Dim MODIFVTFIX As Short
        Dim MODIFVTVAR As Short
    End Structure
    ''' <summary>
    ''' Mixes Short, Integer, Single and Double fields with fixed-width text; SOL is a dynamic array
    ''' of these records that this module does not size.
    ''' </summary>
    Structure SOLUTION
        Dim NELEM, ORG, NPAGES, NMO, NPAGES2 As Short
        Dim q, NMETH, N1, N2, N3 As Short
        Dim XCAH, YCAH, XT0, YT0, XT, YT, XO, YO As Short
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public SENS As Char()
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public BASC As Char()
        Dim NUMER, NNUMU, PERF, XP, YP As Short
        <VBFixedString(6), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=6)> Public DESPAP As Char()
        <VBFixedString(6), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=6)> Public CODEFOURNPAP As Char()
        Dim XPAP, YPAP, NPAP, MPAP, XPAPMX, YPAPMX, COUPSUP As Short
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public SFIB As Char()
        Dim NPAQUETS As Integer
        Dim CONTPAQ As Short
        Dim PDPAP As Single
        Dim PP As Short
        Dim P1000F As Single
        Dim FLAG, NCOUT, NPMAX, AMP, NPT As Short
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public MASSFIN As Char()
        <VBFixedString(11), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=11)> Public CMP As Char()
        <VBFixedString(11), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=11)> Public CMT As Char()
        <VBFixedString(12), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=12)> Public CUV As Char()
        <VBFixedString(4), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public CMMI As Char()
        <VBFixedString(4), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public CMMF As Char()
        Dim NPTYP As Short
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public RFB As Char()
        Dim XOT, YOT, XOV, YOV, XOP, YOP As Short
        Dim QINIF As Integer
        Dim QINIFOLD As Integer
        Dim QTE_FEUILLE_PASSE As Integer
        Dim QTE_FEUILLE_TIRAGE As Integer
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public METHCOP As Char()
        Dim TOTCAL As Double
        Dim QROUL1 As Single
        Dim QROUL2 As Single
        <VBFixedString(8), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=8)> Public TYPEPLIS As Char()
        Dim COUTPLIST As Single
    End Structure
    ''' <summary>
    ''' Same cost fields as STCOMP plus a number and recto and verso flags; VERNIS_Renamed holds
    ''' indices 0 to 6 and is cleared by RazVarDevis.
    ''' </summary>
    Structure VERNIS
        Dim NUMERO As Short
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public RECTO As Char()
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public VERSO As Char()
        <VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public FLAG As Char()
        <VBFixedString(5), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Public CODE As Char()
        Dim CTFIX, CTVAR As Single
        Dim PASSEFIX, PASSEVAR As Short
    End Structure
    ''' <summary>
    ''' LireOpt2 writes entries 1 to CDEF, so the array must already reach index CDEF when that
    ''' routine runs.
    ''' </summary>
    Public COUTDEF_Renamed() As COUTDEF
    ''' <summary>
    ''' RazVarDevis resets it to indices 0 and 1 only, while LireOpt2 writes up to index SYNT, so it
    ''' must be enlarged first whenever SYNT exceeds 1.
    ''' </summary>
    Public SYNTHESE() As SYNTH
    ''' <summary>
    ''' SOLOPT(6, 3) allocates indices 0 to 6 by 0 to 3, which is 28 cells, and RazVarDevis zeroes
    ''' all of them.
    ''' </summary>
    Public SOLOPT(6, 3) As Short
    Public SOL() As SOLUTION
    Public ELEM() As ELEMENT
    Public COUTS_Renamed() As COUTS
    ''' <summary>
    ''' RazVarDevis resets it to indices 0 and 1, and AJUSTMETH shrinks it to the last method in
    ''' use.
    ''' </summary>
    Public METH() As METHODE
    ''' <summary>
    ''' MACHIMP, MACHINT, COMBIMP and MACHOPT have fixed bounds 0 to 6 and are cleared to Nothing by
    ''' RazVarDevis; LibVariante is a dynamic array that this module never sizes.
    ''' </summary>
    Public MACHIMP(6), MACHINT(6), COMBIMP(6), MACHOPT(6), LibVariante() As String
    Public GestionPalette(6) As Short
    Public NuméroMémoVariante() As Short
    Public NbVariantes As Short
    Public VarianteChargée As Short
    Public FLAGCAH(6, 11) As Short
    Public CAHIMPOS(6) As Short
    Public CMT(6, 1) As String
    Public OPDIV(15, 14) As String
    Public COND(5, 10) As String
    Public LIVR(10, 7) As String
    Public tabFinition(4, 6) As String
    ''' <summary>
    ''' Indexed by component, variant and ink slot. RazVarDevis sets slots 1 to 9 of variants 1 to 5
    ''' for components 1 to MAXCOMP to empty strings and does not touch index 0 in any dimension.
    ''' </summary>
    Public tabEncreRecto(6, 5, 9) As String
    Public tabEncreVerso(6, 5, 9) As String
    Public ZCOMP(6, 169) As String
    ''' <summary>
    ''' RazVarDevis resets TFAB1 to TFAB3 to -1, unlike most scalars, which go to 0.
    ''' </summary>
    Public TFAB3, TFAB1, TFAB2, SEMIOPT As Short
    Public DevisEnEuros As Byte
    Public TOT(4) As Double
    ''' <summary>
    ''' Niveau_Version is the file layout level: LireOpt1 sets it, and LireOpt0 and LireOpt2 test
    ''' it. AJOUR is taken from the header by LireOpt1 and is forced to 0 by every read error.
    ''' </summary>
    Public XFINI, NBCOMP, Niveau_Version, AJOUR, LIASSE2, YFINI As Short
    Public NDEVPP, NDEVIS, RAPPEL As String
    Public LIASSE1 As Integer
    Public NumDossier As String
    Public DtOuvDossier As String
    Public LibelléVariante As String
    Public BROCHAGE As String
    Public QUANTITE As Integer
    Public TXPASFACO, PEX, QCALFACO, QTEFACO, TXC, FRFINANC As Single
    Public TXMARGEGLOBAL, TXCC As Single
    Public CCFIX, CCVAR As Double
    Public QSUP(3) As Single
    ''' <summary>
    ''' These are the counts of cost lines and synthesis lines that LireOpt1 takes from the header
    ''' and LireOpt2 then reads.
    ''' </summary>
    Public CDEF, SYNT As Short
    Public NOMCONTACT, CODEPOST, ADR2, NOMCLI, CODECLI, ADR1, ADR3 As String
    Public VILLE, CIVILITE, TELPORTABLE, TELEPH, CODEREPRES, NOMREPRES As String
    Public TELECOP, EMAIL As String
    Public ECARTMARGE As Short
    Public CODEDEV, LIBDEV3, LIBDEV1, CODEPROD, LIBPROD, LIBDEV2, DTDEV, DTLIVR As String

    Public BROCH As STCOMP
    Public gblnModeSerigraphie As Boolean

    Public glngFinitionCalculerCout As Integer
    Public glngFinitionLargeurDos As Integer
    Public gdblFinitionCoutAuMetre As Double
    Public glngCarnetBloc As Integer

    ''' <summary>
    ''' RazVarDevis sets it to "Liasses" instead of clearing it.
    ''' </summary>
    Public gstrLiasseFiche As String


    ''' <summary>
    ''' Grid of 7 by 7 STCOMP entries (indices 0 to 6), emptied by RazVarDevis.
    ''' </summary>
    Public STCOMP_Renamed(6, 6) As STCOMP
    Public VERNIS_Renamed(6) As VERNIS

    Public Sub Raz_brochage()
        ' Assigning "" to the Char() fields relies on Option Strict Off; the costs and pass counts
        ' go back to 0.
        BROCH.FLAG = ""
        BROCH.CODE = ""
        BROCH.CTFIX = 0
        BROCH.CTVAR = 0
        BROCH.PASSEFIX = 0
        BROCH.PASSEVAR = 0
    End Sub
    ''' <summary>
    ''' Puts every quote-level global back to its starting value. Scalars are set directly, and the
    ''' fixed arrays are emptied with Array.Clear, whose Length argument covers every element of a
    ''' multidimensional array.
    ''' </summary>
    Public Sub RazVarDevis()
        ' A quote starts with one component rather than zero.
        NBCOMP = 1
        VarianteChargée = 0
        LibelléVariante = ""
        XFINI = 0
        YFINI = 0
        ' These three use -1 as their reset value, so code that tests them must not treat 0 as the
        ' cleared state.
        TFAB1 = -1
        TFAB2 = -1
        TFAB3 = -1
        LIASSE1 = 0
        LIASSE2 = 0
        QUANTITE = 0
        TXMARGEGLOBAL = 0
        TXC = 0
        TXCC = 0
        CCFIX = 0
        CCVAR = 0
        QTEFACO = 0
        QCALFACO = 0
        TXPASFACO = 0
        BROCHAGE = ""
        NDEVPP = "" : NumDossier = ""
        DtOuvDossier = ""
        ECARTMARGE = 0

        CODEPROD = ""
        LIBPROD = ""
        DTDEV = ""
        CODEDEV = ""
        DTLIVR = ""
        LIBDEV1 = ""
        LIBDEV2 = ""
        LIBDEV3 = ""

        AJOUR = 0
        ' Cleared String elements become Nothing rather than "", although the VB = operator still
        ' treats Nothing as equal to an empty string.
        Array.Clear(OPDIV, 0, OPDIV.Length)
        Array.Clear(COND, 0, COND.Length)
        Array.Clear(LIVR, 0, LIVR.Length)
        Array.Clear(FLAGCAH, 0, FLAGCAH.Length)
        Array.Clear(CMT, 0, CMT.Length)
        Array.Clear(MACHIMP, 0, MACHIMP.Length)
        Array.Clear(COMBIMP, 0, COMBIMP.Length)
        Array.Clear(MACHINT, 0, MACHINT.Length)
        Array.Clear(GestionPalette, 0, GestionPalette.Length)
        Array.Clear(MACHOPT, 0, MACHOPT.Length)
        Array.Clear(CAHIMPOS, 0, CAHIMPOS.Length)
        Array.Clear(TOT, 0, TOT.Length)
        Array.Clear(QSUP, 0, QSUP.Length)
        Array.Clear(STCOMP_Renamed, 0, STCOMP_Renamed.Length)
        Array.Clear(VERNIS_Renamed, 0, VERNIS_Renamed.Length)
        Array.Clear(ZCOMP, 0, ZCOMP.Length)
        Array.Clear(SOLOPT, 0, SOLOPT.Length)

        ' Both arrays are recreated with indices 0 and 1 and lose all previous entries, so they
        ' must be enlarged before more than one synthesis line or method is stored.
        ReDim SYNTHESE(1) : ReDim METH(1)
        Array.Clear(tabFinition, 0, tabFinition.Length)
        ' Under Option Strict Off the integer 0 is stored as the string "0". After the clear,
        ' these four cells hold "0" while the rest of tabFinition holds Nothing.
        tabFinition(1, 1) = 0
        tabFinition(2, 1) = 0
        tabFinition(3, 1) = 0
        tabFinition(4, 1) = 0
        glngFinitionCalculerCout = 0
        glngFinitionLargeurDos = 0
        gdblFinitionCoutAuMetre = 0
        glngCarnetBloc = 0
        gstrLiasseFiche = "Liasses"

        ' initialisation des encres
        Dim nCompTab, nVariTab As Integer
        ' Only components 1 to MAXCOMP, variants 1 to 5 and slots 1 to 9 are reset. Index 0 of
        ' each dimension keeps its previous content because these two arrays are not passed to
        ' Array.Clear.
        For nCompTab = 1 To MAXCOMP
            For nVariTab = 1 To 5
                tabEncreRecto(nCompTab, nVariTab, 1) = ""
                tabEncreRecto(nCompTab, nVariTab, 2) = ""
                tabEncreRecto(nCompTab, nVariTab, 3) = ""
                tabEncreRecto(nCompTab, nVariTab, 4) = ""
                tabEncreRecto(nCompTab, nVariTab, 5) = ""
                tabEncreRecto(nCompTab, nVariTab, 6) = ""
                tabEncreRecto(nCompTab, nVariTab, 7) = ""
                tabEncreRecto(nCompTab, nVariTab, 8) = ""
                tabEncreRecto(nCompTab, nVariTab, 9) = ""

                tabEncreVerso(nCompTab, nVariTab, 1) = ""
                tabEncreVerso(nCompTab, nVariTab, 2) = ""
                tabEncreVerso(nCompTab, nVariTab, 3) = ""
                tabEncreVerso(nCompTab, nVariTab, 4) = ""
                tabEncreVerso(nCompTab, nVariTab, 5) = ""
                tabEncreVerso(nCompTab, nVariTab, 6) = ""
                tabEncreVerso(nCompTab, nVariTab, 7) = ""
                tabEncreVerso(nCompTab, nVariTab, 8) = ""
                tabEncreVerso(nCompTab, nVariTab, 9) = ""
            Next
        Next
        gblnModeSerigraphie = False

        ' The BROCH entry and the client contact data are cleared last, through their own
        ' routines.
        Raz_brochage()
        RazClient()


    End Sub
    ''' <summary>
    ''' Empties every client and contact string, including the e-mail address, which LireOpt0 reads
    ''' only from level 110 files.
    ''' </summary>
    Public Sub RazClient()

        CODECLI = "" : NOMCLI = "" : ADR1 = ""
        ADR2 = "" : ADR3 = "" : CODEPOST = ""
        VILLE = "" : NOMCONTACT = "" : CIVILITE = ""
        CODEREPRES = "" : NOMREPRES = ""
        TELEPH = "" : TELECOP = "" : EMAIL = ""
        TELPORTABLE = ""



    End Sub
    ''' <summary>
    ''' Trims unused methods from the end of METH. It walks MAXMETH down while the method at that
    ''' index has NCOMP = 0, never going below 1, then shrinks METH to that bound and keeps its
    ''' contents. MAXMETH is ByRef, so the caller sees the new count. Example: MAXMETH = 5 with
    ''' NCOMP values 2, 1, 3, 0, 0 for entries 1 to 5 stops at 3 and leaves METH with indices 0 to
    ''' 3.
    ''' </summary>
    Public Sub AJUSTMETH(ByRef MAXMETH As Short)
        ' And does not short-circuit, so METH(MAXMETH) is read even when MAXMETH is 1; METH must
        ' already reach the index passed in, or the access fails.
        Do While (MAXMETH > 1 And METH(MAXMETH).NCOMP = 0)
            MAXMETH -= 1
        Loop
        ReDim Preserve METH(MAXMETH)
    End Sub
    ''' <summary>
    ''' Extracts one item describing a variant from the text z. The three characters after the first
    ''' comma are read as a number. Below 106 the result is the main-quote label; otherwise items
    ''' are fixed-width fields starting just after the next CRLF: k = 1 is 35 characters, k = 2 and
    ''' 3 are 12 each, and k = 4 and 5 are 8 each. Any other k, a missing comma or a missing CRLF
    ''' returns an empty string.
    ''' </summary>
    Public Function LireInfosVariante(ByRef z As String, ByRef k As Short) As String
        Dim p As Short
        Dim n As Short
        Dim r As String
        r = ""
        p = InStr(z, ",")
        If p = 0 Then Return r
        ' Val stops at the first character that is not part of a number and gives 0 for text with
        ' no leading digits, which also leads to the main-quote label.
        n = Val(Mid(z, p + 1, 3))
        If n < 106 Then
            r = "Devis principal"
        Else
            ' Adding 2 to p skips the CR and LF themselves, so the field offsets count from the
            ' first character of the next line.
            p = InStr(p + 1, z, vbCrLf)
            If p = 0 Then Return r
            Select Case k
                Case 1
                    r = Trim(Mid(z, p + 2, 35))
                Case 2
                    r = Trim(Mid(z, p + 2 + 35, 12))
                Case 3
                    r = Trim(Mid(z, p + 2 + 35 + 12, 12))
                Case 4
                    r = Trim(Mid(z, p + 2 + 35 + 12 + 12, 8))
                Case 5
                    r = Trim(Mid(z, p + 2 + 35 + 12 + 12 + 8, 8))
                Case 6
                    ' k = 6 divides field 2 by field 4 only when field 4 exceeds 0.001, which
                    ' avoids dividing by zero. For field 2 = "1200" and field 4 = "400" the result
                    ' is Str(3), which is " 3" with the leading space that Str gives positive
                    ' numbers. p + 37 is the same offset as p + 2 + 35.
                    If Val(Trim(Mid(z, p + 2 + 35 + 12 + 12, 8))) > 0.001 Then
                        r = Str(Val(Trim(Mid(z, p + 37, 12))) / Val(Trim(Mid(z, p + 2 + 35 + 12 + 12, 8))))
                    End If
            End Select
        End If
        LireInfosVariante = r
    End Function
    ''' <summary>
    ''' Reads the client and quote header file F sequentially on file number 9, one value per line
    ''' in a fixed order, into the client and quote scalars. The order of reads is the file layout,
    ''' so inserting or moving a read shifts every later field.
    ''' </summary>
    Sub LireOpt0(ByRef F As String)
        Dim i As Short
        Dim s As String
        ' Any read error jumps to the message block, which zeroes AJOUR and resumes at the close,
        ' so a short or damaged file still leaves file 9 closed and keeps the fields read so far.
        On Error GoTo 1099
        FileOpen(9, F, OpenMode.Input)
        DTDEV = LineInput(9)
        CODECLI = LineInput(9)
        NOMCLI = LineInput(9)
        ADR1 = LineInput(9)
        ADR2 = LineInput(9)

        ADR3 = LineInput(9)
        CODEPOST = LineInput(9)
        VILLE = LineInput(9)
        CIVILITE = LineInput(9)
        NOMCONTACT = LineInput(9)
        ' Input is used here instead of LineInput, so this value is parsed as a number from a
        ' delimited field rather than taken as the whole line.
        Input(9, ECARTMARGE)
        CODEREPRES = LineInput(9)
        NOMREPRES = LineInput(9)
        TELEPH = LineInput(9)
        TELECOP = LineInput(9)

        TELPORTABLE = LineInput(9)

        CODEPROD = LineInput(9)
        LIBPROD = LineInput(9)
        LIBDEV1 = LineInput(9)
        LIBDEV2 = LineInput(9)
        LIBDEV3 = LineInput(9)
        DTLIVR = LineInput(9)


        '-----------------------------------------------------*
        ' Conservation du mode serigraphique dans le fichier client
        ' Cf. Bouton Serigraphie
        '-----------------------------------------------------*
        Dim temp As String = LineInput(9)
        ' Any non-zero leading number turns the mode on; an empty line or text without digits
        ' gives 0 and turns it off.
        gblnModeSerigraphie = Val(temp) <> 0

        ' Two lines are read and discarded so that the next read lands on the following field of
        ' the layout.
        temp = LineInput(9)
        temp = LineInput(9)

        CODEDEV = LineInput(9)      'ajouté le 11/09/2014. nécessaire dans la version communes (multi-clients). code devise du client 

        '--------------------------------------------------------
        'lecture de la liste des contacts
        If Niveau_Version >= 110 Then
            EMAIL = LineInput(9)
            For i = 1 To 4
                s = LineInput(9)
            Next
        Else
            For i = 1 To 5
                s = LineInput(9)
            Next
        End If
1098:
        FileClose(9)
        Exit Sub
1099:
        MsgBox("Anomalie durant la lecture du devis n° " & NDEVIS & "." & vbCrLf & "Le fichier est peut-être endommagé." & vbCrLf & "Certaines données pourraient être incomplètes ou perdues.", MsgBoxStyle.Critical, "Chargement d'un devis")

        ' A failed read clears AJOUR, the same as in LireOpt1 and LireOpt2.
        AJOUR = 0

        ' Resume clears the error state and continues at the label that closes file 9.
        Resume 1098


    End Sub
    ''' <summary>
    ''' Lit la tête du devis F (le texte DETAIL_DU_DEVIS de DEVISOPT écrit dans un fichier, ou le
    ''' fichier .OPT du devis) avec Memo_Devis_Detail, qui lit cette même disposition : nombre de
    ''' composantes, version, devis à jour, nombres de lignes de coût et de synthèse. Si le devis est
    ''' à jour (AJOUR = 1), le fichier 9 reste ouvert sur la première ligne de coût pour LireOpt2 : le
    ''' fichier finit par CDEF coûts de 11 lignes, les lignes lues entre coûts et synthèses (2, ou 3
    ''' à partir de la version 109) et SYNT synthèses de 19 lignes.
    ''' </summary>
    Sub LireOpt1(ByRef F As String)
        Dim l_Detail As New Memo_Devis_Detail
        Dim l_Lignes As New List(Of String)
        Dim i As Integer

        Try
            FileOpen(9, F, OpenMode.Input)
            ' The whole file is loaded first because Memo_Devis_Detail parses a single CRLF-joined
            ' string, and the line count is needed to locate the cost block.
            Do While Not EOF(9)
                l_Lignes.Add(LineInput(9))
            Loop
            FileClose(9)

            l_Detail.Chaine = String.Join(vbCrLf, l_Lignes.ToArray())
            If Not l_Detail.Lecture() Then Throw New Exception("Lecture du détail du devis impossible")
            NBCOMP = l_Detail.Nombre_Composantes
            ' Val turns the version text into a number; text without leading digits gives 0.
            Niveau_Version = Val(l_Detail.Num_Version)
            AJOUR = l_Detail.Infos_Details.AJour
            CDEF = l_Detail.Nombre_Couts_Detailles
            SYNT = l_Detail.Nombre_Ligne_Synthese

            If AJOUR = 1 Then
                ' A sequential file cannot move backwards, so it is reopened and lines are skipped
                ' up to the start of the cost block. The file stays open for LireOpt2, which
                ' closes it.
                FileOpen(9, F, OpenMode.Input)
                ' The skip count is the total number of lines minus the cost, separator and
                ' synthesis lines. Example: 300 lines with CDEF = 10 and SYNT = 5 at level 109 or
                ' above gives 300 - 110 - 3 - 95 = 92 lines skipped. A negative count skips
                ' nothing. IIf returns Object, which the arithmetic accepts under Option Strict
                ' Off.
                For i = 1 To l_Lignes.Count - 11 * CDEF - IIf(Niveau_Version >= 109, 3, 2) - 19 * SYNT
                    LineInput(9)
                Next
            End If
        Catch ex As Exception
            ' Même reprise que LireOpt0 et LireOpt2 : AJOUR à 0, message, fichier fermé.
            FileClose(9)
            AJOUR = 0
            MsgBox("Anomalie durant la lecture du devis n° " & NDEVIS & "." & vbCrLf & "Le fichier est peut-être endommagé." & vbCrLf & "Certaines données pourraient être incomplètes ou perdues.", MsgBoxStyle.Critical, "Chargement d'un devis")
        End Try
    End Sub
    ''' <summary>
    ''' Reads CDEF cost lines into COUTDEF_Renamed and SYNT synthesis lines into SYNTHESE from file
    ''' 9, then closes the file. File 9 must have been left open at the first cost line by LireOpt1,
    ''' which happens only when AJOUR = 1. Fields that exist only in newer layouts are read once
    ''' Niveau_Version reaches their level.
    ''' </summary>
    Sub LireOpt2()
        Dim z As String = ""
        Dim i As Short
        ' inclure options de versions
        On Error GoTo 31099

        For i = 1 To CDEF
            ' The label takes the whole line; the numeric fields after it are read with Input as
            ' delimited values.
            COUTDEF_Renamed(i).lib_Renamed = LineInput(9)
            ' Below level 115 only current values are stored, so each OLD field is set equal to
            ' the value just read.
            If Niveau_Version < 115 Then
                Input(9, COUTDEF_Renamed(i).q)
                COUTDEF_Renamed(i).qOLD = COUTDEF_Renamed(i).q
                Input(9, COUTDEF_Renamed(i).V)
                COUTDEF_Renamed(i).VOLD = COUTDEF_Renamed(i).V
                Input(9, COUTDEF_Renamed(i).TP)
                COUTDEF_Renamed(i).TPOLD = COUTDEF_Renamed(i).TP
                Input(9, COUTDEF_Renamed(i).TX)
                COUTDEF_Renamed(i).TXOLD = COUTDEF_Renamed(i).TX
            Else
                Input(9, COUTDEF_Renamed(i).q)
                Input(9, COUTDEF_Renamed(i).qOLD)
                Input(9, COUTDEF_Renamed(i).V)
                Input(9, COUTDEF_Renamed(i).VOLD)
                Input(9, COUTDEF_Renamed(i).TP)
                Input(9, COUTDEF_Renamed(i).TPOLD)
                ' Levels 115 and 116 store no TXOLD, so it copies TX; from level 117 on, both
                ' values are stored.
                If Niveau_Version < 117 Then

                    Input(9, COUTDEF_Renamed(i).TX)
                    COUTDEF_Renamed(i).TXOLD = COUTDEF_Renamed(i).TX
                Else
                    Input(9, COUTDEF_Renamed(i).TX)
                    Input(9, COUTDEF_Renamed(i).TXOLD)
                End If
            End If
            If Niveau_Version < 115 Then
                Input(9, COUTDEF_Renamed(i).FIX_Renamed)
                COUTDEF_Renamed(i).FIXOLD = COUTDEF_Renamed(i).FIX_Renamed
                Input(9, COUTDEF_Renamed(i).VAR)
                COUTDEF_Renamed(i).VAROLD = COUTDEF_Renamed(i).VAR
            Else
                Input(9, COUTDEF_Renamed(i).FIX_Renamed)
                Input(9, COUTDEF_Renamed(i).FIXOLD)
                Input(9, COUTDEF_Renamed(i).VAR)
                Input(9, COUTDEF_Renamed(i).VAROLD)

            End If
            Input(9, COUTDEF_Renamed(i).TOT)
            Input(9, COUTDEF_Renamed(i).FLAG)
            ' CODE appears from level 113 and GRSYNTH from level 115; for older files these fields
            ' are left as they were.
            If Niveau_Version >= 113 Then Input(9, COUTDEF_Renamed(i).CODE)
            If Niveau_Version >= 115 Then Input(9, COUTDEF_Renamed(i).GRSYNTH)
            ' For files below level 3, a FLAG under 6000 whose quotient by 500 is odd is lowered
            ' by 170. Example: 1700 \ 500 = 3, which is odd, so FLAG becomes 1530; 1200 \ 500 = 2,
            ' which is even, so it stays. The adjustment is applied once per line.
            If Niveau_Version < 3 And COUTDEF_Renamed(i).FLAG < 6000 Then
                If (COUTDEF_Renamed(i).FLAG \ 500) Mod 2 = 1 Then COUTDEF_Renamed(i).FLAG = COUTDEF_Renamed(i).FLAG - 170
            End If
        Next i
        ' The separator values between the two blocks are read and discarded, two of them or three
        ' from level 109, matching the count that LireOpt1 subtracts.
        Input(9, z) : Input(9, z)
        If Niveau_Version >= 109 Then Input(9, z)
        ' SYNTHESE must already reach index SYNT, whereas RazVarDevis leaves it at index 1.
        For i = 1 To SYNT
            Input(9, SYNTHESE(i).gr)
            SYNTHESE(i).lib_Renamed = LineInput(9)
            Input(9, SYNTHESE(i).TPFIX)
            Input(9, SYNTHESE(i).TPVAR)
            Input(9, SYNTHESE(i).FIX_Renamed)
            Input(9, SYNTHESE(i).VAR)
            Input(9, SYNTHESE(i).margefix)
            Input(9, SYNTHESE(i).margevar)
            ' From level 111 each value is followed by its OLD copy; before that level, VTFIXOLD
            ' and VTVAROLD are not assigned here.
            If Niveau_Version >= 111 Then
                Input(9, SYNTHESE(i).VTFIX)
                Input(9, SYNTHESE(i).VTFIXOLD)
                Input(9, SYNTHESE(i).VTVAR)
                Input(9, SYNTHESE(i).VTVAROLD)
            Else
                Input(9, SYNTHESE(i).VTFIX)
                Input(9, SYNTHESE(i).VTVAR)
            End If

            Input(9, SYNTHESE(i).TOTVT)
            Input(9, SYNTHESE(i).MODIFTPFIX)
            Input(9, SYNTHESE(i).MODIFTPVAR)
            Input(9, SYNTHESE(i).MODIFFIX)
            Input(9, SYNTHESE(i).MODIFVAR)
            Input(9, SYNTHESE(i).MODIFMARGEFIX)
            Input(9, SYNTHESE(i).MODIFMARGEVAR)
            Input(9, SYNTHESE(i).MODIFVTFIX)
            Input(9, SYNTHESE(i).MODIFVTVAR)
        Next i
31098:
        ' This point is reached after both blocks or through Resume from the error handler, so
        ' file 9 is closed in both cases.
        FileClose(9)
        Exit Sub
31099:
        ' Same recovery as LireOpt0: AJOUR goes to 0 and the message names the quote NDEVIS.
        AJOUR = 0
        MsgBox("Anomalie durant la lecture du devis n° " & NDEVIS & "." & vbCrLf & "Le fichier est peut-être endommagé." & vbCrLf & "Certaines données pourraient être incomplètes ou perdues.", MsgBoxStyle.Critical, "Chargement d'un devis")
        Resume 31098


    End Sub
End Module
