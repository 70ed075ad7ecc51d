namespace NORLETEC
{
  using System;
  using System.Runtime.InteropServices;
  using System.Runtime.CompilerServices;

  /// <summary>
  /// Returned interfaces come back as COM references that the runtime wraps in runtime callable
  /// wrappers.
  /// </summary>
  [ComImport, Guid("FECDACE2-5D31-4FB3-8030-F2773620B5EC"), TypeLibType(4288)]
  public interface IBBRoomFacade
  {
    // @Member   'IsResidence' is the property returning the Boolean
    [DispId(1745027073)]
    bool IsResidence
		{
			[DispId(1745027073)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    // @Member   'Residence' is the property returning the IBBDataObject
    [DispId(1745027074)]
    IBBDataObject Residence
		{
			// Marshalled as an interface pointer to IBBDataObject.
			[DispId(1745027074)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
  }
}
