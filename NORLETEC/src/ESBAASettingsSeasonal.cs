/*
 * Defines a single seasonal-address setting with value 1, declared without a GuidAttribute.
 */
namespace NORLETEC
{
    public enum ESBAASettingsSeasonal
    {
        SBAASettingSeasonal_Seasonal_Address = 1,
    }
}
