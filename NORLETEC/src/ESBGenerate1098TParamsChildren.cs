/*
 * Numbers the two child collections of 1098T generation parameters, its date rows and filter
 * values.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("7CB3FA09-B27B-492F-801F-6C90C69419B5")]
    public enum ESBGenerate1098TParamsChildren : int
    {
        SBGENERATE1098TPARAMETERS_child_Dates = 1,
        SBGENERATE1098TPARAMETERS_child_FilterValues = 2
    }
}
