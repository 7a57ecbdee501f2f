''' <summary>
''' All Public members of this Module are shared and can be used anywhere in namespace telrato
''' without qualification. There is exactly one copy per process, so every form reads and writes the
''' same state. No value here is cleared between projects unless code assigns it. Numbers start at
''' 0, Booleans at False, and String and Object elements at Nothing.
''' </summary>
Module mdl_cbc_dim

    '******************************************************************************************************************
    '******************************************************************************************************************
    '******************************************************************************************************************
    '*
    '* definition of all common variables
    '*
    '*******************************************************************************************************************
    '*******************************************************************************************************************
    '*******************************************************************************************************************


#Region "Definition of all common variables"

    ''' <summary>
    ''' Both description arrays hold 10 entries (0 to 9), so matching indexes line up between the
    ''' project text and the language text.
    ''' </summary>
    Public sPDescr(9) As String                'ProjectDescriptionStringArray
    Public sLX_PDescr(9) As String             'ProjectDescriptionStringArray Language File
    Public iTB_Selected As Integer
    ''' <summary>
    ''' The value is 0 until assigned, which means no decimal places.
    ''' </summary>
    Public iDec As Integer                     'Anzahl Dezimalstellen

    Public iUnit_Area As Integer               'index of area units
    Public iUnit_Vol As Integer                'index of volume units
    Public iUnit_Mass As Integer               'index of mass units
    Public iUnit_Price As Integer              'index of price units

    Public sUnit_Area As String
    Public sUnit_Length As String
    Public sUnit_Mass As String                'kg oder lbs

    Public iDB_Count As Integer                'actual count of logfiles
    Public iDB_CountMax As Integer             'maximal count of logfiles
    Public sCBC_FileNameFull As String           'name with path and file extension
    Public sCBC_FileNameShort As String          'name with file extension
    ''' <summary>
    ''' The array holds 50 slots (0 to 49). The menu shows slots 0 to iRecentMax - 1, so iRecentMax
    ''' above 50 would index past the end.
    ''' </summary>
    Public sRecent4(49) As String              'Recent projects are displayed in logmenu 0 to iRecent4-1
    Public iRecentMax As Integer               'max. count of recent projects
    Public bLoadLast As Boolean                'automatically load 1st recent project if TRUE
    Public bProjectLoaded As Boolean           'flag: cbc project was loaded
    Public bProjectChanged_Save As Boolean     'flag: changes have to be saved
    Public bProjectChanged_Calc As Boolean     'flag: changes should be calculated
    Public bRecent4 As Boolean                 'flag: Recent projects were updated
    Public bPD_OpenFirst As Boolean            'open project description when starting new file

    Public sLangOld As String                  'for comparing language option

    Public iBelt_Colors_Count As Integer       'count of defined belt colors

    Public bProject_CopyProjectDescription As Boolean  'flag: copy project description when newly creation
    Public bFillMode As Boolean                'flag: text is added automatically to the end of the logs

#End Region

#Region "Definition of language arrays"

    ''' <summary>
    ''' Each language array holds one more text than its bound, so sLX_General(50) has 51 slots, 0
    ''' to 50. Every slot is Nothing until it is filled.
    ''' </summary>
    Public sLX_General(50) As String
    Public sLX_Register(9) As String
    Public sLX_OrderAssistant(39) As String
    Public sLX_General_Settings(9) As String
    Public sLX_Main_Header_Label_Buttons(49) As String
    Public sLX_Main_StatusBar(19) As String
    Public sLX_Print_Menu(9) As String
    Public sLX_Print_Project(19) As String
    ''' <summary>
    ''' The array has 200 message rows by 10 columns, 2000 slots in all.
    ''' </summary>
    Public sLX_MSG(199, 9) As String
    Public sLX_Main_Project(29) As String
    Public sLX_Main_Extras(39) As String
    Public sLX_Main_Settings(39) As String
    Public sLX_Main_Help(39) As String
    Public sLX_Main_ShortInfos(8) As String
    Public sLX_Main_TT(60) As String
    Public sLX_Main_Results(50) As String
    Public sLX_Editor_BeltData(60) As String
    Public sLX_Belt_Colors(20) As String
    Public sLX_DGV_Belts(55) As String
    Public sLX_Editor_Belts(55) As String
    Public sLX_Cargo(99) As String
    Public sLX_Cargo_Unit_LW(9) As String
    Public sLX_Cargo_Unit_LW_Stck(3) As String
    Public sLX_Cargo_Unit_Aq(5) As String
    Public sLX_DGV_BulkMat(12) As String
    Public sLX_BulkMat(20) As String
    Public sLX_Editor_BulkMat(20) As String
    Public sLX_BulkMat_Unit_Rho(9) As String
    Public sLX_Belt(99) As String
    Public sLX_Beltprofil_Manager(70) As String
    Public sLX_Beltprofil_CBL(10) As String
    Public sLX_BeltProfil(60) As String
    Public sLX_DGV_BeltProfiles(50) As String
    Public sLX_Beltprofil_Editor(50) As String
    Public sLX_Beltprofil_Types(10) As String
    Public sLX_Drive(60) As String
    Public sLX_Rollers(29) As String
    Public sLX_DGV_Rollers(20) As String
    Public sLX_Roller_Editor(29) As String
    Public sLX_Roller_Types(20) As String
    Public sLX_Design(80) As String
    Public sLX_DGV_Scrapers(20) As String
    Public sLX_Scraper_Editor(25) As String
    Public sLX_Scraper_Types(20) As String
    Public sLX_AlphaCalc(20) As String
    ''' <summary>
    ''' Its 100 rows (0 to 99) match the 100 slots of sAdvice, and each row has 4 columns.
    ''' </summary>
    Public sLX_Advice(99, 3) As String

#End Region

#Region "Definition of data base variables"

    '********************************************************************************************************************
    '*************** BELT DATA BASE *************************************************************************************
    '********************************************************************************************************************

    Public Const iconstBeltData_Count As Integer = 55

    Public sS_Belts_Version As String
    Public sS_Belts_Installed As String       'actual standard database version
    Public sS_Belts_Edited As String
    Public bS_Belts_Missing As Boolean
    Public iS_Belts_Anz As Integer
    ''' <summary>
    ''' A VB bound is the highest index, not a count. This array therefore has 1001 rows (0 to 1000)
    ''' and 56 columns (0 to iconstBeltData_Count = 55), or 56,056 strings, allocated whether or not
    ''' iS_Belts_Anz uses them. As declared, row 1001 or beyond raises IndexOutOfRangeException.
    ''' </summary>
    Public sS_Belts(1000, iconstBeltData_Count) As String       'standard data base

    Public sC_Belts_Version As String
    Public sC_Belts_Installed As String       'actual custom database version
    Public sC_Belts_Edited As String
    Public bC_Belts_Missing As Boolean
    Public iC_Belts_Anz As Integer
    Public iC_Belts_AnzMax As Integer
    ''' <summary>
    ''' The shape matches sS_Belts exactly, so a row can be moved between the standard and custom
    ''' tables column for column.
    ''' </summary>
    Public sC_Belts(1000, iconstBeltData_Count) As String       'custom data base

    '********************************* MANAGER ************************************************************************

    Public iBelts_Index As Integer             'index of selected belt (database contains numer of entries)
    Public iBelts_IndexTmp As Integer          'temporary index of selected belt (database contains numer of entries)
    Public iBelts_ViewMode As Integer          'show standard or custom database
    Public iBelts_Mode As Integer              'edit standard or custom database
    Public bBelts_ShowSuitableOnly As Boolean
    Public bBelts_ShowFavsOnly As Boolean
    Public bBelts_Search As Boolean               'Beltsearch flag
    Public sBelts_SearchInputText As String
    Public sBelts_SearchText As String
    Public bBelts_BeltFound As Boolean
    Public sBelts_DBSearchText As String          'search string for the actual active DB

    '********************************* EDITOR *************************************************************************

    Public iBeltData_ViewMode As Integer       'actual view in editor ( 0=standard; 1=custom)
    Public bBeltData_Changed As Boolean        'flag: Belt data was changed by user
    ''' <summary>
    ''' The literal 55 gives the same 56 columns as one row of sS_Belts. It is not tied to
    ''' iconstBeltData_Count, so changing that constant leaves this array at its current size.
    ''' </summary>
    Public sBeltData_BeltsTemp(55) As String

    '****************************** PROFILE DATABASE ******************************************************************

    Public Const iconstBeltProfilesData_Count As Integer = 45

    Public sS_BeltProfiles_Version As String
    Public sS_BeltProfiles_Installed As String    'actual standard database version
    Public sS_BeltProfiles_Edited As String
    Public bS_BeltProfiles_Missing As Boolean
    Public iS_BeltProfiles_Anz As Integer         'entries in standard database
    ''' <summary>
    ''' The table has 1001 rows and 46 columns (0 to iconstBeltProfilesData_Count = 45).
    ''' sC_BeltProfiles has the same shape.
    ''' </summary>
    Public sS_BeltProfiles(1000, iconstBeltProfilesData_Count) As String     'standard belt profiles data base

    Public sC_BeltProfiles_Version As String
    Public sC_BeltProfiles_Installed As String    'actual custom database version
    Public sC_BeltProfiles_Edited As String
    Public bC_BeltProfiles_Missing As Boolean
    Public iC_BeltProfiles_Anz As Integer        'entries in custom database
    Public iC_BeltProfiles_AnzMax As Integer
    Public sC_BeltProfiles(1000, iconstBeltProfilesData_Count) As String       'custom belt profiles data base

    '******************************* MANAGER **************************************************************************

    Public bBeltProfiles_Search As Boolean                       'Belt profile search flag
    Public sBeltProfiles_SearchInputText As String
    Public sBeltProfiles_SearchText As String
    Public bBeltProfiles_ProfileFound As Boolean
    Public sBeltProfiles_DBSearchText As String               'search string for the actual active DB

    Public iBeltProfil_ViewMode As Integer       'standard or custom database
    Public iBeltProfilData_ViewMode As Integer   '(0) longitudinal (1) transverse  (2) both
    Public bBeltProfiles_ShowSuitableOnly As Boolean
    Public bBeltProfil_ShowSuitableOnly_TP As Boolean     'flag: show only suitable tp profiles
    Public bBeltProfil_ShowSuitableOnly_LP As Boolean     'flag: show only suitable lp profiles
    Public bBeltProfiles_ShowFavsOnly As Boolean
    Public bBeltProfil_ShowFavsOnly_TP As Boolean     'flag: show only suitable tp profiles
    Public bBeltProfil_ShowFavsOnly_LP As Boolean     'flag: show only suitable lp profiles

    Public iBeltProfiles_Index As Integer        'index of selected belt profile
    Public iBeltProfiles_IndexTmp As Integer     'temporary index of selected belt profile

    '*********************************** EDITOR ***********************************************************************
    Public iBeltProf_DataEdit_ViewMode As Integer    'actual view in Editor (0=standard; 1=custom)
    Public bBeltProf_Changed As Boolean         'flag: Belt Profile data was changed by user

    '********************************* DATABASE BULK MATERIAL *********************************************************

    Public sS_BulkMat_Version As String
    Public sS_BulkMat_Installed As String     'actual standard database version
    Public sS_BulkMat_Edited As String
    Public bS_BulkMat_Missing As Boolean
    Public iS_BulkMat_Anz As Integer             'entries in standard database
    ''' <summary>
    ''' The bulk material width is written as the literal 12 (13 columns) here and in sC_BulkMat,
    ''' sBulkMatData_BulkMatTemp and sLX_DGV_BulkMat. No constant ties them together, so a change of
    ''' width has to be made at each one.
    ''' </summary>
    Public sS_BulkMat(1000, 12) As String       'standard bulk material data base array

    Public sC_BulkMat_Version As String
    Public sC_BulkMat_Installed As String     'actual custom database version
    Public sC_BulkMat_Edited As String
    Public bC_BulkMat_Missing As Boolean
    Public iC_BulkMat_Anz As Integer             'entries in custom database
    Public iC_BulkMat_AnzMax As Integer
    Public sC_BulkMat(1000, 12) As String       'custom bulk material data base array

    '********************************* MANAGER *************************************************************************
    Public iBulkMat_Index As Integer          'index of selected bulk material (database contains numer of entries)
    Public iBulkMat_IndexTmp As Integer       'index of selected bulk material (database contains numer of entries)
    Public iBulkMat_ViewMode As Integer       'standard or custom database
    Public iBulkMat_Mode As Integer           'standard or custom database
    Public bBulkMat_ShowFavsOnly As Boolean
    '********************************* EDITOR *************************************************************************

    Public iBulkMat_DataEditor_ViewMode As Integer    'actual view in editor ( 0=standard; 1=custom)
    Public bBulkMatData_Changed As Boolean         'flag: Bulk Material data was changed by user
    Public iBulkMatData_Unit_Rho As Integer
    Public sBulkMatData_BulkMatTemp(12) As String

#End Region

#Region "Definition of common variables and constants used in mcbc tables and calculations"

    '*******************************************************************************************************************
    '************ COMMON VARIABLES AND CONSTANTS USED IN MCBC
    '*******************************************************************************************************************

    '*******************************************************************************************************************
    '*********************** Common MCBC variables used in mode separated tables and calculations  *********************
    '*******************************************************************************************************************

    Public bCBC_Cargo_OK, bCBC_Design_OK, bCBC_Belt_OK, bCBC_Drive_OK, bCBC_Rollers_OK As Boolean

    ''' <summary>
    ''' The five _OK flags above are declared in one statement, and the trailing As Boolean applies
    ''' to every name in that list, so all five are Boolean. Like these Visited flags, they start
    ''' False when the module loads.
    ''' </summary>
    Public bCBC_Cargo_Visited As Boolean
    Public bCBC_Design_Visited As Boolean
    Public bCBC_Belt_Visited As Boolean
    Public bCBC_Drive_Visited As Boolean
    Public bCBC_Rollers_Visited As Boolean

    '******************************************************************************************************************
    '******************************* CARGO ****************************************************************************
    '******************************************************************************************************************

    '************************* Variables used for input, output and calculations **************************************

    Public iCargo_ViewMode As Integer               '0 = Calculation, 1 =pre-setting, 2 = unchanged
    Public bCargo_Start As Boolean                  'TRUE = start of function for rescale in advanced menu
    Public bCargoInfo_Show As Boolean               'display cargo info or gx field

    Public iCBC_CargoTyp As Integer                 'Height of cargo outer surface:   1 = layer    0 = Point
    Public iCBC_CargoViewMode As Integer            '0= calculation 1 = pre-setting of common vbalues

    ''' <summary>
    ''' Flows, lengths and angles in this module are Decimal, so arithmetic is exact in base 10 and
    ''' never yields NaN or Infinity. Dividing a Decimal by zero throws DivideByZeroException.
    ''' Exceeding about 7.9E28 throws OverflowException.
    ''' </summary>
    Public dCBC_Cargo_LW As Decimal                 'Massenstrom
    Public iCBC_Cargo_Unit_LW As Integer            'Kennzeichen für Speicherung und Ausgabe t/h = 0 kg/s = 1
    Public dCBC_Cargo_LW_Stck As Decimal            'Nominal capacity
    Public iCBC_Cargo_Unit_LW_Stck As Integer       'Kennzeichen für Speicherung und Ausgabe pcs/h=0 pcs/s=1
    Public iCBC_Cargo_Unit_Aq As Integer            'Kennzeichen für Speicherung und Ausgabe t/h = 0 kg/s = 1
    Public sCBC_Cargo_Bez As String                 'Materialbezeichnung
    Public sCBC_Cargo_Bem As String                 'Bemerkung zum Material
    Public dCBC_Cargo_Bmin As Decimal               'Minimum belt width
    Public dCBC_Cargo_v_ms As Decimal
    Public sCBC_Cargo_LW_String As String

    Public dCBC_Cargo_mL As Decimal               'Massenstrom

    Public dCBC_Temp_min As Decimal                 'minimum temperature
    Public dCBC_Temp_max As Decimal                 'maximum temperature
    Public iCBC_Cargo_Dec As Integer                      'Anzahl der Dezimalstellen

    '********************** Variables used only for calculations of cargo volume *************************************

    Public dCBC_GC_me_kg As Decimal                'Gut einer Einzeleinheit in kg
    Public dCBC_GC_l As Decimal                    'Einzeleinheit, größte Ausdehnung
    Public dCBC_GC_w As Decimal                    'Einzeleinheit, zweitgrößte Ausdehnung
    Public dCBC_GC_gx As Decimal                   'Einzeleinheit, größte Ausdehnung parallel zur Gurtbreite
    Public dCBC_GC_dx As Decimal                   'Längsabstand zwischen Einzeleinheiten
    Public iCBC_GC_Mode_gxdx As Integer            'definition whether dambient was directly defined (1) or decreased from gc value (0)
    Public dCBC_GC_n As Decimal                    'Anzahl der Einzeleinheiten
    Public dCBC_GC_n_max As Decimal                'maximale Anzahl der Einzeleinheiten
    Public dCBC_GC_mL As Decimal                    'Massenstrom
    Public dCBC_GC_mL_max As Decimal                    'Massenstrom
    Public dCBC_GC_v_ms As Decimal                 'Nenngeschwindigkeit
    Public bCBC_GC_MultiLane As Boolean            'Multilane=TRUE   Singlelane= FALSE
    Public dCBC_GC_ny As Decimal                   'Anzahl Einzeleinheiten nebeneinander
    Public dTemp_Lanes As Decimal                         'Temporary value for calculations of lanes
    Public dCBC_GC_dy As Decimal                   'minimal material home distance to lateral limits
    Public dCBC_GC_bu As Decimal                   'Warenbreite
    Public dCBC_GC_bmin As Decimal                         'minimale Gurtbreite 

    Public bCBC_EC As Boolean
    Public bCBC_FDA As Boolean
    Public bCBC_Halal As Boolean


    '*****************************  Variables used for calculations of bulk material **********************************
    Public sCBC_BM_ID As String                             'Warenschlüssel
    Public dCBC_BM_Rho_min As Decimal                      'minimale Schüttdichte des Materials
    Public dCBC_BM_Rho_max As Decimal                      'maximale Schüttdichte des Materials
    Public dCBC_BM_Rho As Decimal                             'Schüttdichte des Materials
    Public dCBC_BM_Beta As Decimal                         'natürlicher Böschungswinkel
    Public dCBC_BM_Delta_max As Decimal              'max. Winkel zwischen Fliess- und Schüttkegel
    Public dCBC_BM_Height_mid As Decimal
    Public dCBC_BM_f As Decimal                          'Füllungsgrad der Querschnittsfläche
    Public dCBC_BM_b_used As Decimal                        'verwendete Fliesbreite
    Public dCBC_BM_bmin As Decimal                         'minimale Gurtbreite 
    Public dCBC_BM_hs_min As Decimal
    Public dCBC_BM_b_SideWalls As Decimal             'necessary space for sidewalls
    Public dCBC_BM_h_total As Decimal            'principle belt height, used to calculate maximum material height in cargo cross section
    Public dCBC_BM_Aq_mm2 As Decimal
    Public dCBC_BM_Aq_Faktor As Decimal
    Public dCBC_BM_v_ms As Decimal                         'Nenngeschwindigkeit
    Public dCBC_BM_mL As Decimal                    'Massenstrom
    Public dCBC_BM_VL As Decimal                    'Volumenstrom


    '******************************************************************************************************************
    '*************************************** DESIGN *******************************************************************
    '******************************************************************************************************************

    '************************* Variables used for settings, input and display ****************************************

    Public iCBC_Design_Style As Integer            'iU_Bauform 0=U-Rinne, 1=V-Mulde, 2 = IdlerBelt, 3=BulkBelt
    Public iCBC_Design_Type As Integer             'calculation type, used in drive and rollers
    Public dCBC_Design_Alpha_max As Decimal
    Public dCBC_Design_BBeff As Decimal            'effective belt width used in results presentation
                                                   'in V-Trough = total single width, in U-Trough = total trough width
    Public dCBC_Design_Epsilon As Decimal          'Dreieckswinkel
    Public dCBC_Design_TBC_Gamma As Decimal        'V-trough angle  (IdlerBelt)
    Public dCBC_Design_TBC_Ground As Decimal        'idler axis
    Public dCBC_Design_TBC_BeltRadius As Decimal        'IdlerBelt-beltradius

    Public dCBC_Cargo_BM_CargoDim_max As Decimal
    Public dCBC_Design_BeltLength_theo As Decimal
    Public iCBC_Design_Dec As Integer                      'Anzahl der Dezimalstellen

    '************************ Variables used only for calculations *********************************************************
    Public dCBC_Design_LT As Decimal                               'Großstreckenlaenge
    Public iCBC_Design_DrivePos As Integer                  'Antriebsposition an der Kopf- oder Umkehrstation
    Public dCBC_Design_Abst_Unterflur As Decimal                       '>= 200 mm
    Public bCBC_Design_FDTS As Boolean
    Public bCBC_Design_Reversing As Boolean
    Public iCBC_Design_BeltSupport As Integer   'Wählt Breite unverriegelter Abstreifer   sonst = Umkehrschleppe
    Public iCBC_Design_ST_Mode As Integer
    Public dCBC_Design_ST As Decimal               'Length of belt sag
    Public dCBC_Design_ST_proz As Decimal               'Length of belt sag
    Public dCBC_Design_TR_Abstand_OT As Decimal                         'Tragrollenabstand obere Trume
    Public dCBC_Design_f As Decimal

    Public bCBC_Design_RMK1 As Boolean
    Public bCBC_Design_RMK2 As Boolean
    Public bCBC_Design_SMK1 As Boolean
    Public bCBC_Design_SMK2 As Boolean
    Public dCBC_Design_FS_MK As Decimal

    Public bCBC_Design_JamBarrier As Boolean                      'Stausperren vorhanden ja oder nein
    Public dCBC_Design_Anz_Stausperren As Decimal                       'Anzahl Stausperren
    Public dCBC_Design_Stck_pro_Stausperre As Decimal                     'Reibstellen einer Stausperre
    Public bCBC_Design_Deflector As Boolean                         'Deflectors vorhanden ja oder nein
    Public dCBC_Design_Anz_Deflector As Decimal                    'Anzahl Deflectors
    Public dCBC_Design_MyStau As Decimal                  'Reibbeiwert für Staubfilmbildung
    Public dCBC_Design_FS_JB_Deflector As Decimal                   'Stauwiderstand der Staueinrichtungen

    Public iCBC_Design_Scraper_Anz As Integer                   'Anzahl Abstreifaggregate Obertrum
    Public dCBC_Design_FS_Scraper As Decimal                       'Summe des Reibungswiderstandes
    ''' <summary>
    ''' The array has 101 rows by 13 columns, so at most 101 scrapers fit. sDesign_ScraperField has
    ''' the same shape.
    ''' </summary>
    Public sCBC_Design_ScraperField(100, 12) As String

    '******************************************************************************************************************
    '******************************************************************************************************************
    '*********************************  BELT **************************************************************************
    '******************************************************************************************************************

    '*************************  Variables used for settings, input and display ***************************************

    Public iCBC_Belt_Dec As Integer                      'Anzahl der Dezimalstellen
    Public bCBC_BeltChanged As Boolean               'Indicates whether belt width or length has been changed

    Public dCBC_BeltWidth As Decimal                         'Gurtbreite
    Public dCBC_BeltLength As Decimal               'Gurtlänge
    Public dCBC_Belt_LTol As Decimal                     'Längentoleranz des Gurtes in Prozent
    Public dCBC_Belt_myT As Decimal                     'T Reibungsbeiwert
    Public dCBC_Belt_myR As Decimal                       'R Reibungsbeiwert
    Public bCBC_Belt_Peeled As Boolean                       'True = peeled belt
    Public dCBC_Belt_bF_erf As Decimal                      'design factor bF
    Public dCBC_Belt_bF As Decimal                      'design factor bF
    Public bCBC_Belt_Holes As Boolean                         'Gurt durchlöchert
    Public dCBC_Belt_Holes_nR As Decimal
    Public dCBC_Belt_Holes_nH As Decimal
    Public dCBC_Belt_Holes_dH As Decimal
    Public dCBC_Belt_Holes_Aq_reduction As Decimal
    Public dCBC_Belt_Holes_iR As Decimal

    Public bCBC_Belt_Fasteners As Boolean

    ''' <summary>
    ''' These three arrays use the literals 55 and 45. That gives one 56-column belt row and two
    ''' tables of 101 rows by 46 columns, matching the widths of the belt and belt profile
    ''' databases.
    ''' </summary>
    Public sCBC_BeltData(55) As String
    Public sCBC_Belt_TransProf(100, 45) As String
    Public sCBC_Belt_LongProf(100, 45) As String

    '********************* Variables used only in calculations *********************************************************
    Public dCBC_Belt_LTol_zul As Decimal                      'Zulässige Längentoleranz des Gurtes
    Public dCBC_Belt_Ao As Decimal
    Public dCBC_Belt_m As Decimal                      'Material-Flächengewicht   
    Public dCBC_Belt_mG As Decimal                      'Flächengewicht des Gurtes (komplett)
    Public dCBC_Belt_mTP As Decimal                      'Material-Flächengewicht   
    Public dCBC_Belt_mLP As Decimal                      'Material-Flächengewicht
    Public iCBC_Belt_TP_Anz As Integer                      'Anzahl Querträger
    Public iCBC_Belt_LP_Anz As Integer                      'Anzahl Längsträger


    '******************************************************************************************************************
    '******************************************************************************************************************
    '******************************  DRIVE  ***************************************************************************
    '******************************************************************************************************************

    '*************************  Variables used for input, output and calculations *************************************

    Public iCBC_Drive_Dec As Integer                      'Anzahl der Dezimalstellen
    Public dCBC_Drive_dAT As Decimal                      'Durchmesser der Anlauftrommel (Probebelastung)
    Public dCBC_Drive_BetaAT As Decimal                   'Umschlingungswinkel der Anlauftrommel
    Public iCBC_Drive_Contact As Integer                  '0= dry 1=wet condition
    Public iCBC_Drive_DryWet As Integer                   '0= dry 1=wet condition
    Public dCBC_Drive_MyAT_CBC As Decimal                 'Reibbeiwert Trommel (Probebelastung)
    Public dCBC_Drive_pzul_CBC As Decimal                 'Flächenpressung für Riemenscheiben (Probebelastung)

    Public dCBC_Drive_Eta As Decimal                      '<= 1 Wirkungsgrad der Anlage
    Public dCBC_Drive_nMot_erf As Decimal                 'Erforderliche Drehzahl am Motor
    Public dCBC_Drive_nMot As Decimal                     'Drehzahl des Motors        
    Public bCBC_Drive_SpeedRange As Boolean               'Drehzahl ein- mehrstufig regelbar = True
    Public dCBC_Drive_nMot_Nenn As Decimal                'Nenndrehzahl des Motors
    Public dCBC_Drive_nMot_min As Decimal                 'Minimal zulässige Motordrehzahl
    Public dCBC_Drive_nMot_max As Decimal                 'Maximal zulässige Motordrehzahl
    Public bCBC_Drive_FU As Boolean                       'Drehzahl-Regler kurzschlußfest (Frequenzumformer = TRUE
    Public bCBC_Drive_GearRatio As Boolean                'Getriebe vorhanden (TRUE) - nicht vorhanden (FALSE)
    Public dCBC_Drive_z1 As Decimal                       'Anzahl Schneckengewindeanfänge
    Public dCBC_Drive_z2 As Decimal                       'Anzahl Zähne des Zahnrades
    Public dCBC_Drive_i As Decimal                        'Getriebe-Übersetzungsverhältnis
    Public dCBC_Drive_nAT_erf As Decimal                  'Erforderliche Drehzahl der Anlauftrommel
    Public dCBC_Drive_nAT As Decimal                      'Drehzahl der Anlauftrommel
    Public dCBC_Drive_nAT_min As Decimal                  'Minimal zulässige Anlauftrommeldrehzahl
    Public dCBC_Drive_nAT_max As Decimal                  'Maximal zulässige Anlauftrommeldrehzahl
    Public dCBC_Drive_v As Decimal                        'Nutzgeschw.; eingegebener Wert
    Public dCBC_Drive_v_min As Decimal                    'Minimale Gurtgeschw.;resultierender Wert
    Public dCBC_Drive_v_max As Decimal                    'Maximale Gurtgeschw.;resultierender Wert
    Public dCBC_Drive_Frequency As Decimal               'Frequenz in Hz
    Public dCBC_Drive_Percentage As Decimal               'minimal v in Prozent


    '******************************************************************************************************************
    '******************************  ROLLERS **************************************************************************
    '******************************************************************************************************************

    '**************************  Variables used for settings, input and display **************************************

    Public iCBC_Rollers_Dec As Integer                      'Anzahl der Dezimalstellen
    Public bCBC_Rollers_AT_ST As Boolean                   'Anlauftrommel und Spannstation vorhanden oder nicht
    Public dCBC_Rollers_dST As Decimal                      'Durchmesser der Spanntrommel
    Public dCBC_Rollers_BetaST As Decimal                   'Umschlingungswinkel der Spanntrommel
    Public dCBC_Rollers_mST As Decimal
    Public dCBC_Rollers_z As Decimal                      'Anzahl der Ballen im Spannstation
    Public dCBC_Rollers_ST_RPM As Decimal
    Public dCBC_Rollers_ST_RPM_max As Decimal
    Public bCBC_Rollers_Contact_ST_LS As Boolean        'contact between drum and rollers
    Public bCBC_Rollers_Contact_ST_TS As Boolean        'contact between drum and rollers


    Public iCBC_Rollers_Roller_Anz As Integer
    Public dCBC_Rollers_mR As Decimal            'moved rollers, mass om rotating rollers
    Public dCBC_Rollers_mGR As Decimal

    Public iCBC_Rollers_RollerCount As Integer
    ''' <summary>
    ''' The array has 101 rows by 15 columns, so at most 101 roller entries fit.
    ''' sRollers_RollerField has the same shape.
    ''' </summary>
    Public sCBC_Rollers_RollerField(100, 14) As String

    '******************************************************************************************************************
    '******************************  CARGO CALCULATION ****************************************************************
    '******************************************************************************************************************

    Public iCargo_Dec As Integer
    ''' <summary>
    ''' From here on, the calculation dialogs keep their own fields beside the dCBC_/iCBC_/sCBC_
    ''' fields above, for example dCargoCalc_Cargo_LW beside dCBC_Cargo_LW and dDrive_v beside
    ''' dCBC_Drive_v. They are separate storage, so a change to one set is seen in the other only
    ''' after an explicit assignment.
    ''' </summary>
    Public iCargoCalc_CargoTyp As Integer
    Public iCargoCalc_CargoViewMode As Integer
    Public dCargoCalc_Cargo_LW As Decimal
    Public iCargoCalc_Cargo_Unit_LW As Integer
    Public dCargoCalc_Cargo_LW_Stck As Decimal
    Public iCargoCalc_Cargo_Unit_LW_Stck As Integer
    Public iCargoCalc_Cargo_Unit_Aq As Integer
    Public sCargoCalc_Cargo_Bez As String
    Public sCargoCalc_Cargo_Bem As String
    Public sCargoCalc_Cargo_LW_String As String
    Public dCargoCalc_Alpha_max As Decimal
    Public dCargoCalc_v_ms As Decimal
    Public dCargoCalc_mL As Decimal
    Public dCargoCalc_Temp_min As Decimal
    Public dCargoCalc_Temp_max As Decimal

    Public dCargoCalc_GC_me_kg As Decimal
    Public dCargoCalc_GC_l As Decimal
    Public dCargoCalc_GC_w As Decimal
    Public dCargoCalc_GC_gx As Decimal
    Public dCargoCalc_GC_dx As Decimal
    Public iCargoCalc_GC_Mode_gxdx As Integer
    Public dCargoCalc_GC_n As Decimal
    Public dCargoCalc_GC_n_max As Decimal
    Public dCargoCalc_GC_mL As Decimal
    Public dCargoCalc_GC_mL_max As Decimal
    Public dCargoCalc_GC_v_ms As Decimal
    Public bCargoCalc_GC_MultiLane As Boolean
    Public dCargoCalc_GC_ny As Decimal
    Public dCargoCalc_GC_dy As Decimal
    Public dCargoCalc_GC_b_used As Decimal
    Public dCargoCalc_GC_bmin As Decimal

    Public bCargoCalc_EC As Boolean
    Public bCargoCalc_FDA As Boolean
    Public bCargoCalc_Halal As Boolean

    Public bCargoCalc_BM_Changed As Boolean
    Public dCargoCalc_BM_LW_kgs As Decimal
    Public iCargoCalc_Design_Style As Integer
    Public dCargoCalc_BM_BBeff As Decimal
    Public dCargoCalc_BM_Epsilon As Decimal
    Public dCargoCalc_TBC_Gamma As Decimal
    Public dCargoCalc_TBC_Ground As Decimal
    Public dCargoCalc_BM_BeltRadius As Decimal
    Public sCargoCalc_BM_ID As String
    Public dCargoCalc_BM_Rho_min As Decimal
    Public dCargoCalc_BM_Rho_max As Decimal
    Public dCargoCalc_BM_Rho As Decimal
    Public dCargoCalc_BM_Beta As Decimal
    Public dCargoCalc_BM_Height_mid As Decimal
    Public dCargoCalc_BM_Delta_max As Decimal
    Public dCargoCalc_BM_CargoDim_max As Decimal
    Public dCargoCalc_BM_f As Decimal
    Public dCargoCalc_BM_b_used As Decimal
    Public dCargoCalc_BM_bmin As Decimal
    Public dCargoCalc_BM_hs_min As Decimal
    Public dCargoCalc_BM_b_SideWalls As Decimal
    Public dCargoCalc_BM_h_total As Decimal
    Public dCargoCalc_BM_Aq_mm2 As Decimal
    Public dCargoCalc_BM_Aq_Faktor As Decimal
    Public dCargoCalc_BM_v_ms As Decimal
    Public dCargoCalc_BM_mL As Decimal
    Public dCargoCalc_BM_VL As Decimal

    Public dCargoCalc_GFX_Bmax As Decimal
    Public dCargoCalc_GFX_Hmax As Decimal
    ''' <summary>
    ''' The array has 11 points by 3 Decimal values. Unused points stay at 0.
    ''' </summary>
    Public dCargoCalc_GFX_PointField(10, 2) As Decimal
    Public iCargoCalc_Beltwidth_Anz As Integer
    ''' <summary>
    ''' The array has 51 slots (0 to 50), so iCargoCalc_Beltwidth_Anz can address at most 51 widths.
    ''' </summary>
    Public dCargoCalc_Beltwidth_Field(50) As Decimal

    '*********************** Intermediate values of the cross section geometry ****************************************

    Public dZE_GammaBeta As Decimal
    ''' <summary>
    ''' These intermediate geometry values keep whatever was last assigned. A value read before it
    ''' is set in the current calculation therefore comes from the previous run, or is 0 if none has
    ''' run yet.
    ''' </summary>
    Public dZE_halbe_Fliesbreite As Decimal
    Public dZE_L_Mulde As Decimal
    Public dZE_B_Mulde As Decimal
    Public dZE_L_Boeschung As Decimal
    Public dZE_H_Mulde As Decimal
    Public dZE_H_Boeschung As Decimal
    Public dZE_H_oben As Decimal
    Public dZE_H_unten As Decimal
    Public dZE_Fliesbreite_aussen As Decimal
    Public dZE_A_Kreissektor As Decimal
    Public dZE_A_Kreisdreieck As Decimal
    Public dZE_A_BogenMuldengrund As Decimal
    Public dZE_L_MuldeRadius As Decimal
    Public dZE_B_MuldeRadius As Decimal
    Public dZE_B_MuldeRadiusX As Decimal
    Public dZE_H_MuldeRadius As Decimal
    Public dZE_H_MR0 As Decimal
    Public dZE_Bogenlaenge As Decimal
    Public dZE_B_MGrund_ohne_R As Decimal
    Public dZE_H_V2 As Decimal
    Public dZE_H_V2u As Decimal
    Public dZE_A_Kreissegment As Decimal
    Public dZE_Bogenwinkel As Decimal
    Public dZE_HalberBogenwinkel_BM As Decimal
    Public dZE_Hilfswinkel As Decimal
    Public dZE_L_Sehne As Decimal
    Public dZE_H_Sehne As Decimal
    Public dZE_H_DreieckSehne As Decimal
    Public dZE_Fliesbreite_OKG As Decimal
    Public dZE_L_Gurtschraege As Decimal
    Public dZE_GurtSeitenReserve As Decimal
    Public dZE_Mulde_OKG As Decimal
    Public dZE_R_H_unten As Decimal
    Public dZE_MB3_Hilfswinkel_Beta As Decimal
    Public dZE_MB3_Bogenwinkel As Decimal
    Public dZE_MB3_Bogenlaenge As Decimal
    Public dZE_Flieshoehe_aussen As Decimal
    Public dZE_L_Mulde_Gurt As Decimal
    Public dZE_B_Mulde_Gurt As Decimal
    Public dZE_H_Mulde_Gurt As Decimal
    Public dZE_L_Seitenwand As Decimal
    Public dZE_HS0 As Decimal
    Public dZE_Einengung As Decimal

    '******************************************************************************************************************
    '******************************  BELT CALCULATION *****************************************************************
    '******************************************************************************************************************

    Public Const iconst_BP_Data_Count As Integer = 45

    ''' <summary>
    ''' iconst_BP_Data_Count has the same value as iconstBeltProfilesData_Count but is a separate
    ''' constant. Either can change without the other, and the arrays below that use a literal 45
    ''' follow neither.
    ''' </summary>
    Public bBelt_Start As Boolean
    Public bBelt_BeltChanged As Boolean
    Public bBelt_CalcSuccess As Boolean
    Public iBelt_TimeCounter As Integer
    Public bBelt_CalcButton_waspressed As Boolean
    Public dBelt_BeltWidth As Decimal
    Public dBelt_BeltLength As Decimal
    Public dBelt_myT As Decimal
    Public dBelt_myR As Decimal
    Public dBelt_LTol As Decimal
    Public dBelt_bF As Decimal
    Public dBelt_Holes_nR As Decimal
    Public dBelt_Holes_nH As Decimal
    Public dBelt_Holes_dH As Decimal
    Public dBelt_Holes_Aq_reduction As Decimal
    Public dBelt_Holes_iR As Decimal
    Public iBeltCalc_Dec As Integer
    Public dBelt_Ao As Decimal
    Public dBelt_kgm2 As Decimal
    Public dBelt_m As Decimal
    Public dBelt_mG As Decimal
    Public dBelt_LTol_zul As Decimal
    Public dBelt_mTP As Decimal
    Public dBelt_mLP As Decimal
    Public iBelt_TP_Anz As Integer
    Public iBelt_TP_Index As Integer
    Public iBelt_LP_Anz As Integer
    Public iBelt_LP_Index As Integer
    ''' <summary>
    ''' These mirror sCBC_BeltData, sCBC_Belt_TransProf and sCBC_Belt_LongProf in shape, so rows
    ''' copy index for index. As storage they stay separate from those arrays.
    ''' </summary>
    Public sBelt_BeltData(55) As String
    Public sBelt_TransProf(100, 45) As String
    Public sBelt_LongProf(100, 45) As String

    '********************************* BELT PROFILE MANAGER ***********************************************************

    Public bBeltProfile_DataChanged As Boolean
    Public iBelt_BP_Manager_Mode As Integer
    Public iBelt_BP_Manager_Type As Integer
    Public iBelt_BP_Manager_Color As Integer
    Public iBelt_BP_Manager_ProfPos As Integer
    Public iBelt_BP_Manager_ProfQuer As Integer
    Public sBeltProf_TP_DGV As String
    Public sBeltProf_LP_DGV As String
    Public sBeltProf_ID As String
    Public dBP_Manager_Stck_laengs As Decimal
    Public dBP_Manager_Stck_quer As Decimal
    Public dBP_Manager_Stck_Ges As Decimal
    Public dBP_Manager_kgm As Decimal
    Public dBP_Manager_pl As Decimal
    Public dBP_Manager_mE As Decimal
    Public dBP_Manager_mP As Decimal
    Public dBP_Manager_BeltLength As Decimal
    Public dBP_Manager_BeltWidth As Decimal
    Public dBP_Manager_w As Decimal
    Public dBP_Manager_emin As Decimal
    Public dBP_Manager_amin As Decimal
    Public dBP_Manager_amax As Decimal
    Public dBP_Manager_ax As Decimal
    Public dBP_Manager_ay As Decimal
    Public bBP_Manager_Lfix As Boolean
    Public dBP_Manager_e As Decimal
    Public dBP_Manager_x As Decimal
    Public dBP_Manager_y As Decimal
    Public dBP_Manager_wx As Decimal
    Public dBP_Manager_wy As Decimal
    Public dBP_Manager_p As Decimal
    Public dBP_Manager_pAnz As Decimal
    Public dBP_Manager_L1 As Decimal
    Public dBP_Manager_L2 As Decimal
    Public bBP_Manager_CBL_changed As Boolean
    Public iBP_Manager_CBL_selected As Integer

    '********************************* BELT PROFILE EDITOR ************************************************************

    Public iBP_Editor_StartMode As Integer
    Public iBP_Editor_Data_ViewMode As Integer
    Public bBP_Editor_Data_Changed As Boolean
    Public iBP_Editor_IndexTmp As Integer
    ''' <summary>
    ''' The array has 46 slots (0 to 45), the width of one belt profile row, set by a literal rather
    ''' than a constant.
    ''' </summary>
    Public sBP_Editor_Data_Temp(45) As String
    Public iBeltprofil_Types_Count As Integer

    '******************************************************************************************************************
    '******************************  DRIVE CALCULATION ****************************************************************
    '******************************************************************************************************************

    Public bDrive_Start As Boolean
    Public bDrive_Data_Changed As Boolean
    Public bDrive_CalcSuccess As Boolean
    Public dDrive_dAT As Decimal
    Public dDrive_BetaAT As Decimal
    Public iDrive_Contact As Integer
    Public iDrive_DryWet As Integer
    Public dDrive_MyAT_DB As Decimal
    Public dDrive_MyAT_CBC As Decimal
    Public dDrive_pzul_DB As Decimal
    Public dDrive_pzul_CBC As Decimal
    Public dDrive_nMot_erf As Decimal
    Public dDrive_nMot As Decimal
    Public bDrive_SpeedRange As Boolean
    Public dDrive_nMot_Nenn As Decimal
    Public dDrive_nMot_min As Decimal
    Public dDrive_nMot_max As Decimal
    Public dDrive_Eta As Decimal
    Public bDrive_FU As Boolean
    Public bDrive_GearRatio As Boolean
    Public dDrive_z1 As Decimal
    Public dDrive_z2 As Decimal
    Public dDrive_i As Decimal
    Public dDrive_nAT_erf As Decimal
    Public dDrive_nAT As Decimal
    Public dDrive_nAT_min As Decimal
    Public dDrive_nAT_max As Decimal
    Public dDrive_v As Decimal
    Public dDrive_v_min As Decimal
    Public dDrive_v_max As Decimal
    Public dDrive_Frequency As Decimal
    Public dDrive_Percentage As Decimal
    Public dDrive_min_pro_Hz As Decimal
    Public iDrive_nMot_Mode As Integer
    Public iDrive_Dec As Integer

    '******************************************************************************************************************
    '******************************  ROLLERS CALCULATION **************************************************************
    '******************************************************************************************************************

    Public bRollers_Start As Boolean
    Public bRollers_Data_Changed As Boolean
    Public bRollers_CalcSuccess As Boolean
    Public bRollers_AT_ST As Boolean
    Public dRollers_dST As Decimal
    Public dRollers_BetaST As Decimal
    Public dRollers_mST As Decimal
    Public dRollers_z As Decimal
    Public dRollers_ST_RPM As Decimal
    Public dRollers_ST_RPM_max As Decimal
    Public bRollers_Contact_ST_LS As Boolean
    Public bRollers_Contact_ST_TS As Boolean
    Public dRollers_mR As Decimal
    Public dRollers_mGR As Decimal
    Public iRollers_Roller_Anz As Integer
    Public iRollers_Roller_Index As Integer
    Public iRollers_RollerCount As Integer
    Public iRollers_Dec As Integer
    ''' <summary>
    ''' This array has the same 101 by 15 shape as sCBC_Rollers_RollerField but is separate storage.
    ''' </summary>
    Public sRollers_RollerField(100, 14) As String

    '********************************* ROLLER EDITOR ******************************************************************

    Public iRollers_Editor_Mode As Integer
    Public bRollers_Editor_DataChanged As Boolean
    Public bRollers_Editor_CalcSuccess As Boolean
    Public iRollers_Usage_Count As Integer
    Public dRollers_Editor_Stck As Decimal
    Public dRollers_Editor_dR As Decimal
    Public dRollers_Editor_Beta As Decimal
    Public dRollers_Editor_mE As Decimal
    Public dRollers_Editor_mG As Decimal
    Public dRollers_Editor_RPM As Decimal
    Public dRollers_Editor_RPM_max As Decimal
    ''' <summary>
    ''' The array has 16 slots (0 to 15), one more than the 15 columns of a RollerField row.
    ''' </summary>
    Public sRollers_Editor_Data_Temp(15) As String

    '******************************************************************************************************************
    '******************************  DESIGN CALCULATION ***************************************************************
    '******************************************************************************************************************

    Public bDesign_Start As Boolean
    Public bDesign_Data_Changed As Boolean
    Public bDesign_CalcSuccess As Boolean
    Public iDesign_Dec As Integer
    Public dDesign_BeltWidth As Decimal
    Public dDesign_LT As Decimal
    Public dDesign_C4_calc As Decimal
    Public dDesign_C4 As Decimal
    Public iDesign_DrivePos As Integer
    Public dDesign_Abst_Unterflur As Decimal
    Public bDesign_FDTS As Boolean
    Public bDesign_Reversing As Boolean
    Public iDesign_BeltSupport As Integer
    Public iDesign_ST_Mode As Integer
    Public dDesign_ST As Decimal
    Public dDesign_ST_proz As Decimal
    Public dDesign_TR_Abstand_OT As Decimal
    Public dDesign_f As Decimal
    Public bDesign_RMK1 As Boolean
    Public bDesign_RMK2 As Boolean
    Public bDesign_SMK1 As Boolean
    Public bDesign_SMK2 As Boolean
    Public dDesign_FS_MK As Decimal
    Public bDesign_MK_Check As Boolean
    Public bDesign_JamBarrier As Boolean
    Public dDesign_Anz_Stausperren As Decimal
    Public dDesign_Stck_pro_Stausperre As Decimal
    Public bDesign_Deflector As Boolean
    Public dDesign_Anz_Deflector As Decimal
    Public dDesign_MyStau As Decimal
    Public dDesign_FS_JB_Deflector As Decimal
    Public iDesign_Scraper_Anz As Integer
    Public iDesign_Scraper_Index As Integer
    Public dDesign_FS_Scraper As Decimal
    ''' <summary>
    ''' The shape equals sCBC_Design_ScraperField, 101 rows by 13 columns, so the two tables copy
    ''' row for row.
    ''' </summary>
    Public sDesign_ScraperField(100, 12) As String

    '********************************* SCRAPER EDITOR *****************************************************************

    Public bScraper_Editor_Start As Boolean
    Public iScraper_Editor_Mode As Integer
    Public bScraper_Editor_DataChanged As Boolean
    Public bScraper_Editor_CalcSuccess As Boolean
    Public iScraper_Usage_Count As Integer
    Public dScraper_Editor_Stck As Decimal
    Public dScraper_Editor_FS_spec As Decimal
    Public dScraper_Editor_MyS As Decimal
    Public dScraper_Editor_LS As Decimal
    Public dScraper_Editor_FU_S_E As Decimal
    Public dScraper_Editor_FU_S_G As Decimal
    Public iScraper_Editor_LengthLink As Integer
    ''' <summary>
    ''' The array has 16 slots (0 to 15), while a ScraperField row has 13 columns.
    ''' </summary>
    Public sScraper_Editor_Data_Temp(15) As String

    '********************************* ALPHA CALCULATION **************************************************************

    Public bAlphaCalc_Apply As Boolean
    Public iAlphaCalc_Mode As Integer
    Public iAlphaCalc_Dec As Integer
    Public dAlphaCalc_H1 As Decimal
    Public dAlphaCalc_H2 As Decimal
    Public dAlphaCalc_LT As Decimal
    Public dAlphaCalc_A As Decimal
    Public dAlphaCalc_Delta_H As Decimal
    Public dAlphaCalc_Alpha As Decimal

    '******************************************************************************************************************
    '******************************  MAIN CALCULATION AND RESULTS *****************************************************
    '******************************************************************************************************************

    Public iMain_ResultCount As Integer
    ''' <summary>
    ''' The array has 51 result rows by 4 columns. iMain_ResultCount beyond 51 would overrun it.
    ''' </summary>
    Public sCBC_Main_ResultField(50, 3) As String
    Public dCBC_Main_mCargo_kg As Decimal
    Public dCBC_Main_C1 As Decimal
    Public iCBC_Main_C4_Anz As Integer
    Public dCBC_Design_C4 As Decimal
    ''' <summary>
    ''' Despite the d prefix, the elements are Object. A Decimal stored here is boxed, and each read
    ''' needs a conversion back. Unfilled slots are Nothing, not 0. The array holds 31 rows by 3
    ''' columns.
    ''' </summary>
    Public dCBC_Design_C4_Field(30, 2) As Object
    Public iCBC_Main_Motors_Anz As Integer
    ''' <summary>
    ''' The array has 51 motor entries (0 to 50), and unused slots read as 0.
    ''' </summary>
    Public dCBC_Main_Motors_Field(50) As Decimal
    ''' <summary>
    ''' Being a Const, this value is compiled into each place it is used. The D suffix makes it
    ''' Decimal, so products with the Decimal fields need no conversion. Example: 50D * dg = 490.50,
    ''' and the scale of both factors is kept.
    ''' </summary>
    Public Const dg As Decimal = 9.81D
    Public dCBC_Main_FU_OT_ST As Decimal
    Public dCBC_Main_FU_OT_R As Decimal
    Public dCBC_Main_FU_UT As Decimal
    Public dCBC_Main_FU_Alpha As Decimal
    Public dCBC_Main_Belt_kg_pro_m As Decimal
    Public dCBC_Main_FH As Decimal
    Public dCBC_Main_FN As Decimal
    Public dCBC_Main_FU As Decimal
    Public dCBC_Main_F1 As Decimal
    Public dCBC_Main_F2 As Decimal
    Public dCBC_Main_Fmax_zul As Decimal
    Public dCBC_Main_Belt_K1 As Decimal
    Public dCBC_Main_Belt_Kmax As Decimal
    Public dCBC_Main_Belt_Kmax_erf As Decimal
    Public dCBC_Main_BeltWidth_Qeff As Decimal
    Public dCBC_Main_Epsilon As Decimal
    Public dCBC_Main_K As Decimal
    Public dCBC_Main_F_Trum As Decimal
    Public dCBC_Main_Fw_Stillstand As Decimal
    Public dCBC_Main_Fw_Betrieb As Decimal
    Public dCBC_Main_Spannweg_Minus_min As Decimal
    Public dCBC_Main_Spannweg_Plus_min As Decimal
    Public dCBC_Main_Spannweg_Gesamt_min As Decimal
    Public dCBC_Main_F_FDTS As Decimal
    Public dCBC_Main_F_FDTS_ST_senkrecht As Decimal
    Public dCBC_Main_Drive_dAT_min As Decimal
    Public dCBC_Main_MAT_erf As Decimal
    Public dCBC_Main_M_Mot_erf As Decimal
    Public dCBC_Main_P_AT_erf As Decimal
    Public dCBC_Main_P_Mot_erf As Decimal
    Public dCBC_Main_P_Mot_empf As Decimal
    Public dCBC_Main_yB_F_ohne_Gut As Decimal
    Public dCBC_Main_yB_F_mit_Gut As Decimal
    Public dCBC_Main_yB_F1_ohne_Gut As Decimal
    Public dCBC_Main_yB_F1_mit_Gut As Decimal
    Public dCBC_Main_yB_F2_ohne_Gut As Decimal
    Public dCBC_Main_yB_F2_mit_Gut As Decimal
    Public dCBC_Main_Q As Decimal
    Public dCBC_Main_Qmin As Decimal
    Public dCBC_Main_Qmax As Decimal
    Public dCBC_Main_Q_Stck As Decimal
    Public dCBC_Main_Qmin_Stck As Decimal
    Public dCBC_Main_Qmax_Stck As Decimal
    Public iMain_ViewMode As Integer
    Public iMain_Advice_Count As Integer
    Public iAdvice_ID As Integer
    ''' <summary>
    ''' The array has 100 slots (0 to 99). An advice index of 100 or more raises
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public sAdvice(99) As String
    Public iDGV_Row As Integer

    '******************************************************************************************************************
    '******************************  EXPORT AND PRINT *****************************************************************
    '******************************************************************************************************************

    Public iExportCount As Integer
    ''' <summary>
    ''' The array has 1000 rows by 4 columns. sPrint below has the same shape, so iExportCount and
    ''' iPrintCount can each reach at most 1000 rows.
    ''' </summary>
    Public sExport(999, 3) As String
    Public iPrintCount As Integer
    Public sPrint(999, 3) As String
    Public iSeite As Integer
    Public iSeitenAnz As Integer
    Public iResultsPerPage As Integer
    Public iPrintResultCounter As Integer
    Public iPrint_MaxBreite As Integer
    Public iPrint_MaxBreite_verfuegbar As Integer
    Public dPrint_Massstab As Decimal
    Public iPrint_BreitenSumme As Integer
    Public iPrint_BreitenRest As Integer
    Public iPrint_SPAnz As Integer
    Public iFontSize As Integer
    Public iZH As Integer
    Public sLogoFileName As String

#End Region

End Module
