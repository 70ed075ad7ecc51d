// Stand-in for the host's front-end services object, which hands a plug-in the host's service
// objects (here the report instances).
using System;

namespace NORLETEC
{
    public class FE_Services
    {
        // The service objects take the session in their own Init, so the services object keeps none.
        public void Init(IBBSessionContext oSC) { }

        public object CreateServiceObject(bbUtilityServiceObjects lObject)
        {
            if (lObject == bbUtilityServiceObjects.bbUtilObjReportInstances) return new ReportInstances();
            throw new NotSupportedException("Service object " + lObject);
        }

        public void CloseDown() { }
    }
}
