/*
 * Selected (1) or not-selected (2) setting for a one-time check when creating payments; 0 is
 * neither.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("0248599D-98F1-4952-97F8-F33AB169EB09")]
    public enum ECreatePaymentsSettingsOneTimeCheck
    {
        CreatePaymentsSettingOneTimeCheck_Selected = 1,
        CreatePaymentsSettingOneTimeCheck_NotSelected = 2
    }
}
