// Stand-in for the host's shared helpers: common code (installed systems, general ledger), general
// information, a person's name record and the paths object, backed by HostData's GeneralInfo,
// GLAccounts and PY7Employees tables.
using System;
using System.Linq;

namespace NORLETEC
{
    public class CCommonCode
    {
        public void Init(IBBSessionContext oSC) { }

        // Whether the system is installed (GeneralInfo's INSTALLEDPRODUCTS holds the systems' bits).
        public bool ProductIs(EEltelixSystems lSystem)
        {
            var info = HostData.Select("GeneralInfo", null).FirstOrDefault();
            return info != null && (Convert.ToInt32(info["INSTALLEDPRODUCTS"]) & (int)lSystem) == (int)lSystem;
        }

        public CGl GL { get; } = new CGl();
        public void CloseDown() { }
    }

    public class CCommonCodeClass : CCommonCode { }

    public class CGl
    {
        public string GetAccountDescription(object sAccountNumber) =>
            Convert.ToString(HostData.Find("GLAccounts", "ACCOUNTNUMBER", sAccountNumber)?["DESCRIPTION"]) ?? "";
    }

    public class CGeneralinfo : HostRecord
    {
        public CGeneralinfo() : base("GeneralInfo", "SERIALNUMBER", typeof(EGENERALINFO7Fields)) { }

        public void Load() => Attach(HostData.Select("GeneralInfo", null).FirstOrDefault() ?? throw new InvalidOperationException("There is no general information."));
    }

    public class CGeneralinfoClass : CGeneralinfo { }

    // A person's name fields; for an employee, the employee's row.
    public class CNameClass : HostRecord
    {
        public CNameClass() : base("PY7Employees", "PY7EMPLOYEESID", typeof(ENAMEFields)) { }

        public void Init(IBBSessionContext oSC, object oParent, int lType) { }
    }

    public class CPaths { }
}
