/*
 * Holds one general setting, code 1, and the default value 0 is unnamed.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("0C895FD3-DC16-461E-AF54-BD7314F2FDF5")]
    public enum EPYTimeEntrySettingsGeneral
    {

        EPYTimeEntryGeneral_Alt_Row_Bg_Color = 1,
    }
}
