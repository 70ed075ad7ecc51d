/*
 * One child kind, code 1, is defined under this COM GUID.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("64534CE6-0AEA-4974-AF7C-566D3A8701CC")]
    public enum EPYTracksdetailChildren
    {

        PYTRACKSDETAILS_child_CHECKLISTACTION = 1,
    }
}
