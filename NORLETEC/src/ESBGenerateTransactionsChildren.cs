/*
 * Defines the only child collection of transaction generation, its filter values, as value 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("7C88B999-2E7D-4EC0-BC73-1A764040A3F1")]
    public enum ESBGenerateTransactionsChildren : int
    {
        SBGENERATETRANSACTIONS_child_FilterValues = 1
    }
}
