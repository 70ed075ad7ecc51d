/*
 * Four child collections of a product get the codes 1 to 4, with no gaps and no zero.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("ED971A65-C8F1-4003-8C12-68376CE97807")]
    public enum EProductsChildren
    {

        PRODUCTS_child_ATTRIBUTES = 1,

        PRODUCTS_child_PRICINGSCHEDULES = 2,

        PRODUCTS_child_DISTRIBUTION = 3,

        PRODUCTS_child_CATEGORIES = 4,
    }
}
