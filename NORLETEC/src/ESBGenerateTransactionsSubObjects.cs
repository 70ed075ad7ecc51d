/*
 * Defines the only sub-object of transaction generation, its filter types, as value 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("951AC4D5-9038-4BD8-A2E8-08AB069ABA2F")]
    public enum ESBGenerateTransactionsSubObjects : int
    {
        SBGENERATETRANSACTIONS_sub_FilterTypes = 1
    }
}
