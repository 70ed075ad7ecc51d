namespace NORLETEC;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// Exposes only a count of students with holds from schedule generation.
/// </summary>
[ComImport]
[Guid("F4DEA97F-0000-4C46-AB92-787F478294A1")]
[TypeLibType((short)4288)]
public interface IBBGenerateStudentSchedules
{
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027072)]
	int NumStudentsWithHolds();
}
