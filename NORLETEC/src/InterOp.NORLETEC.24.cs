/*
 * Declares integer enumerations that give fixed numeric codes to record fields, child collections,
 * validation and warning rules, filter properties, preferences, options and conversion steps of a
 * business object model. The using directive supplies the Guid, TypeLibVar and TypeLibVarFlags
 * attributes applied below. Each enum carries its own Guid, so an exported type library gives it a
 * stable identity that does not depend on its name. Every member value is written out explicitly,
 * mostly as a run starting at 1. No enum has a member equal to 0, so default(T) of any of them
 * matches no named member.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
  
  /// <summary>
  /// Values run from 1 through 56 with no gaps, one per field, so 56 is also the member count.
  /// Because every value is explicit, inserting a new member does not renumber the others. Editing
  /// an existing number changes what any caller holding that integer refers to.
  /// </summary>
  [Guid("B62CF2E0-C1FA-4EDF-B02E-6E204F7EED21")]
  public enum EPYCOMPTYPESFields
  {
    PYCOMPTYPES_fld_PY7COMPTYPESID = 1,
    PYCOMPTYPES_fld_RECORDTYPE = 2,
    PYCOMPTYPES_fld_USERDEFINEDID = 3,
    PYCOMPTYPES_fld_DESCRIPTION = 4,
    PYCOMPTYPES_fld_STATUS = 5,
    PYCOMPTYPES_fld_COMPTYPECATEGORY = 6,
    PYCOMPTYPES_fld_PAYSTUBID = 7,
    PYCOMPTYPES_fld_BENEFITGROUPTERMLIFE = 8,
    PYCOMPTYPES_fld_RATETYPE = 9,
    PYCOMPTYPES_fld_UNIT = 10,
    PYCOMPTYPES_fld_AMOUNTTYPE = 11,
    PYCOMPTYPES_fld_AMOUNT = 12,
    PYCOMPTYPES_fld_SCHEDULEOPTIONS = 13,
    PYCOMPTYPES_fld_LIMITSSCHEDULEOPTIONS = 14,
    PYCOMPTYPES_fld_LIMITSTARTDATE = 15,
    PYCOMPTYPES_fld_LIMITENDDATE = 16,
    PYCOMPTYPES_fld_AP7VENDORSID = 17,
    PYCOMPTYPES_fld_AP7VENDORSNAME = 18,
    PYCOMPTYPES_fld_VENDORID = 19,
    PYCOMPTYPES_fld_COMPTYPEBEGIN = 20,
    PYCOMPTYPES_fld_COMPTYPEBEGINOPTIONS = 21,
    PYCOMPTYPES_fld_COMPTYPEBEGINVALUE = 22,
    PYCOMPTYPES_fld_COMPTYPESTOP = 23,
    PYCOMPTYPES_fld_COMPTYPESTOPOPTIONS = 24,
    PYCOMPTYPES_fld_COMPTYPESTOPVALUE = 25,
    /// <summary>
    /// Debit and credit are two separate codes, 26 and 27, so each can be addressed on its own.
    /// </summary>
    PYCOMPTYPES_fld_USETRANSACTIONDISTRIBUTION_DEBIT = 26,
    PYCOMPTYPES_fld_USETRANSACTIONDISTRIBUTION_CREDIT = 27,
    PYCOMPTYPES_fld_FEDERALTAX = 28,
    PYCOMPTYPES_fld_SOCSECTAX = 29,
    PYCOMPTYPES_fld_MEDICALCARE = 30,
    PYCOMPTYPES_fld_FUTA = 31,
    PYCOMPTYPES_fld_INCLUDEON941 = 32,
    PYCOMPTYPES_fld_STATETAX = 33,
    PYCOMPTYPES_fld_SUTA = 34,
    PYCOMPTYPES_fld_SDI = 35,
    PYCOMPTYPES_fld_LOCALTAX = 36,
    PYCOMPTYPES_fld_INCLUDEONW2 = 37,
    PYCOMPTYPES_fld_W2BOXNUMBER = 38,
    PYCOMPTYPES_fld_BOXCODE = 39,
    PYCOMPTYPES_fld_PAYCATEGORY = 40,
    PYCOMPTYPES_fld_PY7ATTENDANCECODESID = 41,
    PYCOMPTYPES_fld_CREDITATTENDANCEHOURS = 42,
    PYCOMPTYPES_fld_FSP = 43,
    PYCOMPTYPES_fld_FSPSTARTDATE = 44,
    PYCOMPTYPES_fld_FSPENDDATE = 45,
    PYCOMPTYPES_fld_FSPCUTOFFDATE = 46,
    PYCOMPTYPES_fld_ADDEDBYID = 47,
    PYCOMPTYPES_fld_DATEADDED = 48,
    PYCOMPTYPES_fld_LASTCHANGEDBYID = 49,
    PYCOMPTYPES_fld_DATECHANGED = 50,
    PYCOMPTYPES_fld_IMPORTID = 51,
    PYCOMPTYPES_fld_NOTES = 52,
    PYCOMPTYPES_fld_PY7GENERALINFOID = 53,
    PYCOMPTYPES_fld_INTERFUNDSETS7ID = 54,
    PYCOMPTYPES_fld_INCLUDENONCASHBENEFITS = 55,
    /// <summary>
    /// Last value of the run; a new field takes the next free number, 57, so existing codes keep
    /// their meaning.
    /// </summary>
    PYCOMPTYPES_fld_NUMDECIMALS = 56,
  }

  /// <summary>
  /// A single member with value 1. Being a distinct type with its own Guid, it cannot be passed
  /// where EPYCOMPTYPESFields is expected without an explicit cast, even though both enums contain
  /// the number 1.
  /// </summary>
  [Guid("32DD00FA-0287-4164-B1F7-D299BF24AF14")]
  public enum EPYCOMPTYPESFilterProperties
  {
    PYCOMPTYPES_FilterProp = 1,
  }

  /// <summary>
  /// Five values, 1 to 5. Member 2 ends with the same suffix as member 1 of EPYCOMPTYPESFields, yet
  /// the numbers differ (2 here, 1 there), so a field number only has meaning together with its
  /// enum type.
  /// </summary>
  [Guid("EFAF331E-12A3-4390-A76F-14B095A9E68C")]
  public enum EPYCOMPTYPESLOCALCODEFields
  {
    PYCOMPTYPESLOCALCODE_fld_PY7COMPTYPESLOCALCODEID = 1,
    PYCOMPTYPESLOCALCODE_fld_PY7COMPTYPESID = 2,
    PYCOMPTYPESLOCALCODE_fld_STATE = 3,
    PYCOMPTYPESLOCALCODE_fld_TAXFLAG = 4,
    PYCOMPTYPESLOCALCODE_fld_PY7LOCALTAXID = 5,
  }
  
  /// <summary>
  /// Values 1 to 29 with no gaps. Renaming a member changes the name a type-library client sees,
  /// but not the number that is passed.
  /// </summary>
  [Guid("FD4EC6E6-8D3F-40A3-98C8-E2F6215C5816")]
  public enum EPYCONFIGSTATETAXSETTINGSFIELDS
  {
    PYCONFIGSTATETAXSETTINGS_FLD_PY7CONFIGSTATETAXSETTINGSID = 1,
    PYCONFIGSTATETAXSETTINGS_FLD_STATE = 2,
    PYCONFIGSTATETAXSETTINGS_FLD_HASEMPLOYEESUTA = 3,
    PYCONFIGSTATETAXSETTINGS_FLD_HASEMPLOYERSDI = 4,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYWHSTATUS = 5,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYTAXTABLE = 6,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYEXEMPTIONS = 7,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYSUTA = 8,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYSDI = 9,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYCREDITS = 10,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYOFLT = 11,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYUHIC = 12,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYMSC = 13,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYINDUSTRIALINSURANCE = 14,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYWORKERSCOMP = 15,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYFAMILYEXEMPTIONS = 16,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYTAXRATES = 17,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYEXEMPTIONCOLLECTION = 18,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYWHALLOWANCES = 19,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYPERCENTOFFEDONLY = 20,
    PYCONFIGSTATETAXSETTINGS_FLD_HASTAXTYPEPYINDUSTRIALINSURANCEEMPLOYERONLY = 21,
    PYCONFIGSTATETAXSETTINGS_FLD_ROUNDSITWH = 22,
    PYCONFIGSTATETAXSETTINGS_FLD_TAXRATEISPERCENTOFFED = 23,
    PYCONFIGSTATETAXSETTINGS_FLD_WITHOLDSINCOMETAX = 24,
    PYCONFIGSTATETAXSETTINGS_FLD_HASSTATEIT = 25,
    PYCONFIGSTATETAXSETTINGS_FLD_HASSDIWCEMPLOYEE = 26,
    PYCONFIGSTATETAXSETTINGS_FLD_HASSDIWCEMPLOYER = 27,
    PYCONFIGSTATETAXSETTINGS_FLD_SDIAMOUNTPERWEEK = 28,
    PYCONFIGSTATETAXSETTINGS_FLD_HASEMPLOYEEFLI = 29
  }

  /// <summary>
  /// Twenty-seven members numbered 1 to 27. PERIODENDDATE1 and PERIODENDDATE2 are separate codes, 4
  /// and 5, so each date is addressed independently.
  /// </summary>
  [Guid("0204D8CB-9352-4445-91AB-E89EA0FAD83A")]
  public enum EPYCREATEAPINVPARAMETERSFields
  {
    PYCREATEAPINVPARAMETERS_fld_PY7CREATEAPINVPARAMETERSID = 1,
    PYCREATEAPINVPARAMETERS_fld_NAME = 2,
    PYCREATEAPINVPARAMETERS_fld_DESCRIPTION = 3,
    PYCREATEAPINVPARAMETERS_fld_PERIODENDDATE1 = 4,
    PYCREATEAPINVPARAMETERS_fld_PERIODENDDATE2 = 5,
    PYCREATEAPINVPARAMETERS_fld_TRANSACTIONDATE = 6,
    PYCREATEAPINVPARAMETERS_fld_DUEDATE = 7,
    PYCREATEAPINVPARAMETERS_fld_POSTSTATUS = 8,
    PYCREATEAPINVPARAMETERS_fld_POSTDATE = 9,
    PYCREATEAPINVPARAMETERS_fld_PERIODENDDATETYPE = 10,
    PYCREATEAPINVPARAMETERS_fld_TRANSACTIONDATETYPE = 11,
    PYCREATEAPINVPARAMETERS_fld_POSTDATETYPE = 12,
    PYCREATEAPINVPARAMETERS_fld_DUEDATETYPE = 13,
    PYCREATEAPINVPARAMETERS_fld_TRANSACTIONSTARTNUMBER = 14,
    PYCREATEAPINVPARAMETERS_fld_CREATECALCULATIONSOUTPUTQUERY = 15,
    PYCREATEAPINVPARAMETERS_fld_CREATEINVCREDITMEMOOUTPUTQUERY = 16,
    PYCREATEAPINVPARAMETERS_fld_VIEWCONTROLREPORT = 17,
    PYCREATEAPINVPARAMETERS_fld_OTHERSCANMODIFY = 18,
    PYCREATEAPINVPARAMETERS_fld_OTHERSCANEXECUTE = 19,
    PYCREATEAPINVPARAMETERS_fld_LASTRUN = 20,
    PYCREATEAPINVPARAMETERS_fld_LASTRUNBYID = 21,
    PYCREATEAPINVPARAMETERS_fld_ADDEDBYID = 22,
    PYCREATEAPINVPARAMETERS_fld_DATEADDED = 23,
    PYCREATEAPINVPARAMETERS_fld_ADDEDBYNAME = 24,
    PYCREATEAPINVPARAMETERS_fld_LASTCHANGEDBYID = 25,
    PYCREATEAPINVPARAMETERS_fld_DATECHANGED = 26,
    PYCREATEAPINVPARAMETERS_fld_PERIODTYPE = 27,
  }
  
  /// <summary>
  /// Each single-member enum that follows gives its one rule or child code the value 1. Because
  /// each is its own type, comparing such codes from two different enums needs both cast to int
  /// first.
  /// </summary>
  [Guid("9715AAFE-9E2C-40EA-932F-6B3E8C4E30B2")]
  public enum EPYCalcDlgRules
  {
    PyCalcDlg_rul_CheckStartEndDateRange = 1,
  }

  [Guid("8A468166-7A5B-4892-AD27-91C4AA48C974")]
  public enum EPYCalcLocalTaxChildren
  {
    PYCALCLOCALTAX_child_LocalTaxRates = 1,
  }

  [Guid("0E959570-4C9B-4FCF-AE9F-03E5E9AB2E4F")]
  public enum EPYCalcLocalTaxRules
  {
    PYCalcLocalTax_rul_EXEMPTIONS = 1,
  }

  /// <summary>
  /// Three child codes, 1 to 3, all distinct within this type.
  /// </summary>
  [Guid("6195D25A-CD6E-41A8-A96C-0A70D14260FF")]
  public enum EPYCalcStateTaxChildren
  {
    PYCALCSTATETAX_child_StateTaxRates = 1,
    PYCALCSTATETAX_child_Exemptions = 2,
    PYCALCSTATETAX_child_TaxCredits = 3,
  }

  [Guid("6E620505-D6F5-4E0A-BB3F-5DAC2523198B")]
  public enum EPYCalcStateTaxinfoRules
  {
    PYCalcStateTaxinfo_rul_ValidNumPayments = 1,
  }

  [Guid("6B2A53F9-5688-4BF0-8802-509EE552E760")]
  public enum EPYCalcTaxTableChildren
  {
    PYCALCTAXTABLE_child_CalcTaxRates = 1,
  }

  /// <summary>
  /// Member names here use the localstaticnum_ prefix as written. Only 1, 2 and 3 are named, so
  /// casting any other int gives a value that Enum.IsDefined reports as undefined.
  /// </summary>
  [Guid("D785B1D8-9C14-41EA-BED5-A528FBA9AECC")]
  public enum EPYCalcTypesImp
  {
    localstaticnum_RegularCalc = 1,
    localstaticnum_TimeSheetCalc = 2,
    localstaticnum_HistoricalEntry = 3,
  }

  [Guid("E39B4A67-5CD0-491C-BD86-E36C78963D4D")]
  public enum EPYCalcinfoChildren
  {
    PYCALCINFO_child_StateTaxInfo = 1,
  }

  [Guid("8696F464-F9F5-4D7A-AB0B-0D7D80F0DC17")]
  public enum EPYCalcinfoRules
  {
    PYCalcinfo_rul_ValidNumPayments = 1,
  }

  /// <summary>
  /// Eleven child codes numbered 1 to 11 with no gaps.
  /// </summary>
  [Guid("44D82F2B-3BA0-4C9D-B59C-265536CC5191")]
  public enum EPYCalculationChildren
  {
    PYCALCULATION_child_CalcInfo = 1,
    PYCALCULATION_child_Allocations = 2,
    PYCALCULATION_child_FiltersEmployee = 3,
    PYCALCULATION_child_Attributes = 4,
    PYCALCULATION_child_CalcGeneral = 5,
    PYCALCULATION_child_LocalTaxes = 6,
    PYCALCULATION_child_StateTax = 7,
    PYCALCULATION_child_TaxTable = 8,
    PYCALCULATION_child_Distribution = 9,
    PYCALCULATION_child_GrossDistribution = 10,
    PYCALCULATION_child_StateIncomeTax = 11,
  }

  [Guid("1AFC30FD-AB6A-42F1-B09C-38D50812223F")]
  public enum EPYChecklistactionChildren
  {
    PYCHECKLISTACTIONS_child_ATTRIBUTES = 1,
  }

  /// <summary>
  /// Three column kinds, 1 to 3. A column is identified by one of these values, not by a
  /// combination of them, since they are not declared as flags.
  /// </summary>
  [Guid("9EA7486E-2573-4C6A-A024-7989286B1F48")]
  public enum EPYColumnTypes
  {
    COLUMN_TAX = 1,
    COLUMN_SETTINGS = 2,
    COLUMN_FLDNUMBER = 3,
  }

  /// <summary>
  /// One rule code, value 1, in a type of its own.
  /// </summary>
  [Guid("225B941A-9D69-4790-B3C6-2A0A7A2CB4C6")]
  public enum EPYCompScheduleRule
  {
    Schedule_rul_Totalamtdistributed = 1,
  }

  /// <summary>
  /// Seven child collections, 1 to 7, a separate numbering from the fifty-six field codes of the
  /// same record kind.
  /// </summary>
  [Guid("0166FD33-B50B-42E2-8178-954EC99043A2")]
  public enum EPYCompTypeChildren
  {
    PYCOMPTYPES_child_LOCALCODES = 1,
    PYCOMPTYPES_child_RATEMATRIX = 2,
    PYCOMPTYPES_child_DISTRIBUTION = 3,
    PYCOMPTYPES_child_EMPLOYEEFILTER = 4,
    PYCOMPTYPES_child_COMPTYPEFILTER = 5,
    PYCOMPTYPES_child_ATTRIBUTES = 6,
    PYCOMPTYPES_child_SCHEDULES = 7,
  }
  
  /// <summary>
  /// Three options, 1 to 3. Since none is 0, an unassigned field of this type holds no named option
  /// and needs an explicit value, such as ePYConvertDistribDeptOption_DoNotConvert (1).
  /// </summary>
  [Guid("6FF71FF5-2007-4251-A1BF-D33C0695CCD8")]
  public enum EPYConvertDistribDeptOptions
  {
    ePYConvertDistribDeptOption_DoNotConvert = 1,
    ePYConvertDistribDeptOption_ConvertToTransactionAttribute = 2,
    ePYConvertDistribDeptOption_ConvertToTransactionCode = 3,
  }
  
  /// <summary>
  /// Steps are numbered 1 to 22 in one sequence. The numeric order is the only ordering this type
  /// carries, so inserting a step means renumbering those after it.
  /// </summary>
  [Guid("641A7B54-0D46-4D50-9E47-0D7D42BAF7C8")]
  public enum EPYConvertSteps
  {
    ePYConvertStep_Interfunds = 1,
    /// <summary>
    /// The lower-case prefix is part of this member's name, so code must spell it exactly as
    /// written.
    /// </summary>
    epyConvertStep_Distribution = 2,
    ePYConvertStep_FedralTaxes = 3,
    ePYConvertStep_StateTaxes = 4,
    ePYConvertStep_LocalTaxes = 5,
    ePYConvertStep_SalutationFields = 6,
    ePYConvertStep_Salutations = 7,
    ePYConvertStep_CompTypes = 8,
    ePYConvertStep_AttributeTypes = 9,
    ePYConvertStep_AttendanceCodes = 10,
    ePYConvertStep_AttendancePlan = 11,
    ePYConvertStep_Schedules = 12,
    ePYConvertStep_Positions = 13,
    ePYConvertStep_Departments = 14,
    ePYConvertStep_Banks = 15,
    ePYConvertStep_Employees = 16,
    ePYConvertStep_EmployeeDept = 17,
    ePYConvertStep_EmployeeCompTypes = 18,
    ePYConvertStep_Calculations = 19,
    ePYConvertStep_Checks = 20,
    ePYConvertStep_EmployeeAttendance = 21,
    ePYConvertStep_TimeBatch = 22,
    /// <summary>
    /// MaxSteps has the same value, 22, as TimeBatch. A loop from 1 through MaxSteps inclusive
    /// therefore visits each step value once. Converting 22 back to a name is not guaranteed to
    /// return either particular member.
    /// </summary>
    ePYConvertStep_MaxSteps = 22
  }

  [Guid("06D1C841-835F-4DDB-A205-DDCF42612F1B")]
  public enum EPYCreateAPInvoiceChildren
  {
    PYCREATEAPINVPARAMETERS_child_DISTRIBUTIONS = 1,
    PYCREATEAPINVPARAMETERS_child_FILTERS = 2,
  }

  /// <summary>
  /// Two rule codes, 1 and 2, kept apart from the child codes of EPYCreateAPInvoiceChildren, which
  /// also start at 1.
  /// </summary>
  [Guid("B79D000E-FAA6-43D7-B42A-C8C157B9DB29")]
  public enum EPYCreateAPInvoiceParameterRules
  {
    PYCreateAPInvoiceParameter_rul_UniqueName = 1,
    PYCreateAPInvoiceParameter_rul_ValidPostStatus = 2,
  }

  [Guid("9D71B505-F1A5-4792-B2D5-1967F765C615")]
  public enum EPYCreatePayLegendItems
  {
    PYCreatePayLegendItemsCalculations = 1,
  }
  
  /// <summary>
  /// Two preference keys, 1 and 2. The first key's choices are listed in EPYCreatePay_RepFileType.
  /// </summary>
  [Guid("626D1708-BADB-4707-9FD7-C49440F5A436")]
  public enum EPYCreatePayPrefs
  {
    PYCreatePay_RepFileType = 1,
    PYCreatePay_ViewPaySum = 2,
  }
  
  /// <summary>
  /// Three selection states, 1 to 3. The third is a separate value from the plain not-selected
  /// state (2), so the two compare unequal.
  /// </summary>
  [Guid("938C6302-0116-43D2-ACA1-120AF6DEB2FE")]
  public enum EPYCreatePaySettingsCalculations
  {
    EPYCreatePayCalculations_Selected = 1,
    EPYCreatePayCalculations_Not_Selected = 2,
    EPYCreatePayCalculations_NotSelPastPayDate = 3,
  }
  
  /// <summary>
  /// Two choices, 1 and 2. No member is 0, so a default value of this type matches neither.
  /// </summary>
  [Guid("95BFD967-38D7-4D3B-A885-3A60BEFD64EB")]
  public enum EPYCreatePay_RepFileType
  {
    PYCreatePay_RFT_DefPreChkRepParam = 1,
    PYCreatePay_RFT_AlwUseThis = 2,
  }

  [Guid("65D8873D-2DE8-4DCA-923E-833AA62A6DA2")]
  public enum EPYDEDUCTIONTYPESFilterProperties
  {
    PYDEDUCTIONTYPES_FilterProp_1 = 1,
  }
  
  /// <summary>
  /// Fourteen field codes, 1 to 14 with no gaps.
  /// </summary>
  [Guid("E5C45964-7536-4A6B-8966-0AE930965F76")]
  public enum EPYDEPARTMENTSFields
  {
    PYDEPARTMENTS_fld_PY7DEPARTMENTSID = 1,
    PYDEPARTMENTS_fld_DEPARTMENTID = 2,
    PYDEPARTMENTS_fld_DESCRIPTION = 3,
    PYDEPARTMENTS_fld_PY7EMPLOYEESID = 4,
    PYDEPARTMENTS_fld_SUPERVISOR = 5,
    PYDEPARTMENTS_fld_LOCATIONID = 6,
    PYDEPARTMENTS_fld_NOTES = 7,
    PYDEPARTMENTS_fld_ADDEDBYID = 8,
    PYDEPARTMENTS_fld_DATEADDED = 9,
    PYDEPARTMENTS_fld_LASTCHANGEDBYID = 10,
    PYDEPARTMENTS_fld_DATECHANGED = 11,
    PYDEPARTMENTS_fld_PY7GENERALINFOID = 12,
    PYDEPARTMENTS_fld_IMPORTID = 13,
    PYDEPARTMENTS_fld_INTERFUNDSETS7ID = 14,
  }
  
  /// <summary>
  /// Seventeen field codes, 1 to 17. Each is a plain ordinal, not a bit flag, so codes are not
  /// combined with bitwise operators.
  /// </summary>
  [Guid("E5CFF06C-1E1C-4DC4-AE0C-DAF2BEEBBFA1")]
  public enum EPYDISTRIBUTIONSFields
  {
    PYDISTRIBUTIONS_fld_PY7DISTRIBUTIONSID = 1,
    PYDISTRIBUTIONS_fld_PARENTID = 2,
    PYDISTRIBUTIONS_fld_SYSTEMMASK = 3,
    PYDISTRIBUTIONS_fld_PARENTOBJECTTYPE = 4,
    PYDISTRIBUTIONS_fld_SEQUENCE = 5,
    PYDISTRIBUTIONS_fld_AMOUNT = 6,
    PYDISTRIBUTIONS_fld_INTERFUND = 7,
    PYDISTRIBUTIONS_fld_GL7TRANSACTIONSID = 8,
    PYDISTRIBUTIONS_fld_GL7ACCOUNTSID = 9,
    PYDISTRIBUTIONS_fld_LINKKEY = 10,
    PYDISTRIBUTIONS_fld_TRANSACTIONTYPE = 11,
    PYDISTRIBUTIONS_fld_DISTRIBUTIONTYPE = 12,
    PYDISTRIBUTIONS_fld_DUMMYFIELD = 13,
    PYDISTRIBUTIONS_fld_MISCENTRY = 14,
    PYDISTRIBUTIONS_fld_TAXENTITYID = 15,
    PYDISTRIBUTIONS_fld_PERCENT = 16,
    PYDISTRIBUTIONS_fld_ACCOUNTMASK = 17,
  }

  /// <summary>
  /// Eight rule codes, 1 to 8. The warnings for the same record kind are numbered separately in
  /// EPYDeductionWarningRules.
  /// </summary>
  [Guid("8E3B2149-9499-4D83-B1B5-1107B1267E3D")]
  public enum EPYDeductionRules
  {
    Deduction_rul_ENDDATE_AFTER_STARTDATE = 1,
    Deduction_rul_CUTOFFDATE_AFTER_ENDDATE = 2,
    Deduction_rul_SCHENDDATE_AFTER_SCHSTARTDATE = 3,
    Deduction_rul_DISTRIBUTION_REQUIRED = 4,
    Deduction_rul_UNIQUE = 5,
    Deduction_rul_RATEMATRIX_REQUIRED = 6,
    Deduction_rul_TAX_SETTINGS = 7,
    Deduction_rul_AMOUNTISDISTRIBUTED = 8,
  }

  [Guid("4A33865E-9572-4E11-9584-B8A53A987944")]
  public enum EPYDeductionWarningRules
  {
    DeductionFSPDate_warning_OverlapDates = 1,
    DeductionWarningRules_warning_InvalidCombinations = 2,
  }
  
  [Guid("D451A253-A3F5-4233-A924-D9700063D571")]
  public enum EPYDepartmentChildren
  {
    PYDEPARTMENTS_child_DISTRIBUTION = 1,
  }
  
  /// <summary>
  /// Both members equal 1, so they compare equal. A switch cannot list both as separate case
  /// labels, and converting 1 back to a name may give either one.
  /// </summary>
  [Guid("667C160E-2ADE-4196-8D11-CD3C8840BEC3")]
  public enum EPYDistributionChildren
  {
    PYDISTRIBUTIONS_child_PYTRANSACTIONDISTRIBUTION = 1,
    PYDISTRIBUTIONS_child_ = 1,
  }
  
  [Guid("F9DE94BA-EE11-4C50-85FC-3618375CCA1D")]
  public enum EPYEMPBENEFITSDeletionRules
  {
    PY7EMPBenefits_deleterul_Validity = 1,
  }

  /// <summary>
  /// Twenty-one rule codes, 1 to 21, with no gaps, including one member hidden from type-library
  /// browsing.
  /// </summary>
  [Guid("04B70B2B-0607-42B9-B5CD-736934CE44F0")]
  public enum EPYEMPBENEFITSRules
  {
    PY7EMPBenefits_rul_DEFAULTSCHEDULEEXISTS = 1,
    PY7EMPBenefits_rul_BenefitDeductionLink = 2,
    PY7EMPBenefits_rul_EffectiveDates = 3,
    PY7EMPBenefits_rul_EffectivePayPeriodDates = 4,
    PY7EMPBenefits_rul_EffectiveCalculatedDates = 5,

    /// <summary>
    /// FHidden marks this member as hidden in an exported type library, so object browsers do not
    /// list it. Value 6 stays valid, and the numbering of 7 onward is unaffected.
    /// </summary>
    [TypeLibVar(TypeLibVarFlags.FHidden)]
    PY7EMPBenefits_rul_CheckAmountDistributed = 6,

    PY7EMPBenefits_rul_CheckBenefitinFilters = 7,
    PY7EMPBenefits_rul_ComptypeBeginValue = 8,
    PY7EMPBenefits_rul_ComptypeStopValue = 9,
    PY7EMPBenefits_rul_RestrictEmployee = 10,
    PY7EMPBenefits_rul_RestrictEmployeeAttributes = 11,
    PY7EMPBenefits_rul_RestrictDepartment = 12,
    PY7EMPBenefits_rul_RestrictPosition = 13,
    PY7EMPBenefits_rul_RestrictEvents = 14,
    PY7EMPBenefits_rul_ValidScheduleOptions = 15,
    PY7EMPBenefits_rul_LimitEndDateAfterLimitStartDate = 16,
    PY7EMPBenefits_rul_ValidAccount = 17,
    PY7EMPBenefits_rul_CurrentSchedule = 18,
    /// <summary>
    /// Value 19 is a separate code from the hidden value 6, even though the two names are close.
    /// </summary>
    PY7EMPBenefits_rul_CheckAmountIsDistributed = 19,
    PY7EMPBenefits_rul_NoPercOfDedForNoneLinkedBenefit = 20,
    PY7EMPBenefits_rul_NoTotalAmountForLinkedBenefit = 21,
  }

  /// <summary>
  /// Four warning codes, 1 to 4, numbered apart from the twenty-one rule codes above. For example,
  /// value 4 here and value 17 there have names ending in ValidAccount but are different codes in
  /// different types.
  /// </summary>
  [Guid("0E3606C2-077E-4B4E-9F20-5BC6F3875FD0")]
  public enum EPYEMPBENEFITSWarningRules
  {
    PY7EMPBenefits_Warning_PayPeriodEndDates = 1,
    PY7EMPBenefits_Warning_CheckBenefitAssigned = 2,
    PY7EMPBenefits_Warning_ScheduleDates = 3,
    PY7EMPBenefits_Warning_ValidAccount = 4,
  }
  
  /// <summary>
  /// Eighteen field codes, 1 to 18 with no gaps.
  /// </summary>
  [Guid("B7CE0082-80F6-4126-817B-93FC7C20E5DE")]
  public enum EPYEMPCHECKLISTITEMSFields
  {
    PYEMPCHECKLISTITEMS_fld_PY7EMPCHECKLISTITEMSID = 1,
    PYEMPCHECKLISTITEMS_fld_PY7EMPLOYEESID = 2,
    PYEMPCHECKLISTITEMS_fld_CHECKLISTID = 3,
    PYEMPCHECKLISTITEMS_fld_PY7TRACKSID = 4,
    PYEMPCHECKLISTITEMS_fld_COMMENTS = 5,
    PYEMPCHECKLISTITEMS_fld_DATEREQ = 6,
    PYEMPCHECKLISTITEMS_fld_STATUS = 7,
    PYEMPCHECKLISTITEMS_fld_COMPLETIONDATE = 8,
    PYEMPCHECKLISTITEMS_fld_SEQUENCE = 9,
    PYEMPCHECKLISTITEMS_fld_IMPORTID = 10,
    PYEMPCHECKLISTITEMS_fld_TRACKADDDATE = 11,
    PYEMPCHECKLISTITEMS_fld_TRACKCOMPLETEDATE = 12,
    PYEMPCHECKLISTITEMS_fld_ATTACHEDTRACKID = 13,
    PYEMPCHECKLISTITEMS_fld_ACTIONCREATED = 14,
    PYEMPCHECKLISTITEMS_fld_ASSIGNEDTOID = 15,
    PYEMPCHECKLISTITEMS_fld_ACTIONID = 16,
    PYEMPCHECKLISTITEMS_fld_TRACKNAME = 17,
    PYEMPCHECKLISTITEMS_fld_TRACKDESCRIPTION = 18,
  }
  
  /// <summary>
  /// Nine field codes, 1 to 9. SUPERVISOR (7) and SUPERVISORID (8) are distinct codes.
  /// </summary>
  [Guid("7AA3FB0F-3DD9-47C6-93A8-F1F5CC296B7A")]
  public enum EPYEMPDEPARTMENTSPOSITIONSFields
  {
    PYEMPDEPARTMENTSPOSITIONS_fld_PY7EMPDEPARTMENTSPOSITIONSID = 1,
    PYEMPDEPARTMENTSPOSITIONS_fld_PY7EMPLOYEESID = 2,
    PYEMPDEPARTMENTSPOSITIONS_fld_ISPRIMARY = 3,
    PYEMPDEPARTMENTSPOSITIONS_fld_PY7DEPARTMENTSID = 4,
    PYEMPDEPARTMENTSPOSITIONS_fld_PY7POSITIONSID = 5,
    PYEMPDEPARTMENTSPOSITIONS_fld_JOBLEVEL = 6,
    PYEMPDEPARTMENTSPOSITIONS_fld_SUPERVISOR = 7,
    PYEMPDEPARTMENTSPOSITIONS_fld_SUPERVISORID = 8,
    PYEMPDEPARTMENTSPOSITIONS_fld_FTE = 9,
  }
  
  /// <summary>
  /// Four child codes, 1 to 4.
  /// </summary>
  [Guid("19BAF93E-08A2-4EE5-9DFB-87AA74E2B753")]
  public enum EPYEMPEFTBANKChildren
  {
    PYEMPEFTBANKINFO_child_Address = 1,
    PYEMPEFTBANKINFO_child_EFTAddressHeaders = 2,
    PYEMPEFTBANKINFO_child_Name = 3,
    PYEMPEFTBANKINFO_child_Phones = 4,
  }
  
  [Guid("863A5191-7D69-4978-8A31-7DC251464309")]
  public enum EPYEMPEMERGENCYCONTACTSChildren
  {
    PYEMPEMERGENCYCONTACTS_child_Address = 1,
  }
  
  /// <summary>
  /// Twelve field codes, 1 to 12. This record's child collections are numbered in the separate
  /// EPYEMPEMERGENCYCONTACTSChildren type.
  /// </summary>
  [Guid("CB96552A-8BCD-4A4C-BDB1-D60FA9DA01D3")]
  public enum EPYEMPEMERGENCYCONTACTSFields
  {
    PYEMPEMERGENCYCONTACTS_fld_PY7EMPLOYEECONTACTSID = 1,
    PYEMPEMERGENCYCONTACTS_fld_PY7EMPLOYEESID = 2,
    PYEMPEMERGENCYCONTACTS_fld_CONTACTNAME = 3,
    PYEMPEMERGENCYCONTACTS_fld_CONTACTID = 4,
    PYEMPEMERGENCYCONTACTS_fld_RELATIONSHIP = 5,
    PYEMPEMERGENCYCONTACTS_fld_CONTACTTYPE = 6,
    PYEMPEMERGENCYCONTACTS_fld_NOTES = 7,
    PYEMPEMERGENCYCONTACTS_fld_IMPORTID = 8,
    PYEMPEMERGENCYCONTACTS_fld_ADDEDBYID = 9,
    PYEMPEMERGENCYCONTACTS_fld_DATEADDED = 10,
    PYEMPEMERGENCYCONTACTS_fld_LASTCHANGEDBYID = 11,
    PYEMPEMERGENCYCONTACTS_fld_DATECHANGED = 12,
  }
  
  [Guid("E2DF8AC9-B196-435E-A8A0-786748157D59")]
  public enum EPYEMPI9INFOChildren
  {
    /// <summary>
    /// The upper-case CHILD in this member name is spelled as written, unlike the child_ spelling
    /// used elsewhere in the file.
    /// </summary>
    PYEMPI9INFO_CHILD_ACTIONS = 1,
  }
}
