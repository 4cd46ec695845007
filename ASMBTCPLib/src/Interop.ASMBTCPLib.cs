/*
 * Declares the managed view of a COM control that is reached only through IDispatch. The view has
 * a call interface with indexed data accessors, refresh and connection calls and settings
 * properties; a second dispatch interface for the two callbacks the control raises; the delegates
 * and event interface that surface those callbacks as .NET events; and enums for address type,
 * data mode and function. No member here has a managed body, so every call goes by DispId into the
 * control through the runtime's COM layer. Callers work through the ASMBTCP interface, which joins
 * the call interface with the event interface, so reads, writes and event subscriptions all go
 * through one object.
 */
namespace ASMBTCPLib
{
	/// <summary>
	/// InterfaceType 2 makes this a dispatch-only interface: the runtime turns each call into
	/// IDispatch.Invoke with the member's DispId, so the DispIds must match the control, and member
	/// order does not. TypeLibType 4112 sets the hidden and dispatchable flags. The same Guid is
	/// given to ASMBTCP further down, so both names refer to one COM interface.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport, global::System.Runtime.InteropServices.Guid("39323224-249E-11D3-9A83-00609778FE53"), global::System.Runtime.InteropServices.TypeLibType(4112), global::System.Runtime.InteropServices.InterfaceType(2)]
	public interface _DASMBTCP
	{
		/// <summary>
		/// Returns the float held at nIndex. MethodImpl with InternalCall and Runtime means the
		/// runtime provides the body. get_DataFloat and set_DataFloat share DispId 39, so they are
		/// the read and write halves of one indexed member, and any new accessor pair must share
		/// one id the same way.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(39)]
		[global::System.Runtime.CompilerServices.SpecialName]
		float get_DataFloat([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Every index in this interface is a short, so an int index must be cast. Above 32767 the
		/// cast wraps in unchecked code; for example, (short)40000 gives -25536 and that value
		/// reaches the control.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(39)]
		[global::System.Runtime.CompilerServices.SpecialName]
		void set_DataFloat([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] float p1);

		/// <summary>
		/// get_DataLong and set_DataLong share DispId 40 and carry a 32-bit int for each index.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(40)]
		[global::System.Runtime.CompilerServices.SpecialName]
		int get_DataLong([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Writes p1 as the int for nIndex through the same DispId 40 as the getter above.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(40)]
		[global::System.Runtime.CompilerServices.SpecialName]
		void set_DataLong([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] int p1);

		/// <summary>
		/// DispId 41 has only this getter, so from .NET the value can be read but not written.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(41)]
		[global::System.Runtime.CompilerServices.SpecialName]
		short get_SlaveDataWord([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Takes no arguments and returns nothing, so the caller learns of no outcome from this
		/// call itself.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(21)]
		void Disconnect();

		/// <summary>
		/// get_DataBit and set_DataBit share DispId 42 and pass a bool for each index.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(42)]
		[global::System.Runtime.CompilerServices.SpecialName]
		bool get_DataBit([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Writes the bool p1 for nIndex through the same DispId 42 as the getter.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(42)]
		[global::System.Runtime.CompilerServices.SpecialName]
		void set_DataBit([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] bool p1);

		/// <summary>
		/// The byte accessors share DispId 43 and carry the value in a 16-bit short, so a caller
		/// can pass values outside 0..255 and this interface does not stop it.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(43)]
		[global::System.Runtime.CompilerServices.SpecialName]
		short get_DataByte([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Writes p1 for nIndex through DispId 43; the short type allows -32768..32767 here.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(43)]
		[global::System.Runtime.CompilerServices.SpecialName]
		void set_DataByte([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] short p1);

		/// <summary>
		/// DispId -550 is the standard OLE control DISPID_REFRESH, and TypeLibFunc 64 hides the
		/// method from type-library browsers; it stays callable from C#.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(-550)]
		[global::System.Runtime.InteropServices.TypeLibFunc(64)]
		void Refresh();

		/// <summary>
		/// The WordBCD pair shares DispId 44 and moves a short for each index.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(44)]
		[global::System.Runtime.CompilerServices.SpecialName]
		short get_DataWordBCD([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Writes p1 for nIndex through DispId 44, the same id as get_DataWordBCD.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(44)]
		[global::System.Runtime.CompilerServices.SpecialName]
		void set_DataWordBCD([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] short p1);

		/// <summary>
		/// The methods ending in M, DispIds 22 through 37, take the same short index as the
		/// property accessors but are separate dispatch members with their own ids, so they are
		/// invoked as methods and not as indexed properties.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(22)]
		bool GetDataBitM([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Returns the byte-sized value in a short, as get_DataByte does, but through DispId 23.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(23)]
		short GetDataByteM([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Returns the float for nIndex through DispId 24.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(24)]
		float GetDataFloatM([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Returns a 32-bit int for nIndex through DispId 25.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(25)]
		int GetDataLongM([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Returns a short for nIndex through DispId 26.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(26)]
		short GetDataWordM([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Returns a short for nIndex through DispId 27.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(27)]
		short GetDataWordBCDM([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Passes bNewValue for nIndex through DispId 28; nothing is returned, so no success result
		/// reaches the caller here.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(28)]
		void SetDataBitM([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] bool bNewValue);

		/// <summary>
		/// Passes a short value for nIndex through DispId 29.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(29)]
		void SetDataByteM([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] short nNewVal);

		/// <summary>
		/// Passes a short value for nIndex through DispId 30.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(30)]
		void SetDataWordM([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] short nNewValue);

		/// <summary>
		/// Passes a short value for nIndex through DispId 31.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(31)]
		void SetDataWordBCDM([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] short nNewVal);

		/// <summary>
		/// Passes a float value for nIndex through DispId 32.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(32)]
		void SetDataFloatM([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] float fNewValue);

		/// <summary>
		/// Passes a 32-bit int value for nIndex through DispId 33.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(33)]
		void SetDataLongM([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] int lNewValue);

		/// <summary>
		/// The LongBCD pair shares DispId 45 and carries a 32-bit int for each index.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(45)]
		[global::System.Runtime.CompilerServices.SpecialName]
		int get_DataLongBCD([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Writes p1 for nIndex through DispId 45, the same id as the getter.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(45)]
		[global::System.Runtime.CompilerServices.SpecialName]
		void set_DataLongBCD([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] int p1);

		/// <summary>
		/// Method form of the LongBCD read, with its own DispId 34.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(34)]
		int GetDataLongBCDM([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Method form of the LongBCD write, with DispId 35.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(35)]
		void SetDataLongBCDM([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] int lValue);

		/// <summary>
		/// The FloatSwap pair shares DispId 46 and moves a float for each index.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(46)]
		[global::System.Runtime.CompilerServices.SpecialName]
		float get_DataFloatSwap([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Writes p1 for nIndex through DispId 46.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(46)]
		[global::System.Runtime.CompilerServices.SpecialName]
		void set_DataFloatSwap([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] float p1);

		/// <summary>
		/// Method form of the FloatSwap read, with DispId 36.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(36)]
		float GetDataFloatSwapM([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Method form of the FloatSwap write, with DispId 37.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(37)]
		void SetDataFloatSwapM([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] float fValue);

		/// <summary>
		/// Hidden by TypeLibFunc 64 like Refresh, but it has its own DispId 48, so the two are
		/// separate members of the control.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(48)]
		[global::System.Runtime.InteropServices.TypeLibFunc(64)]
		void Refresh2();

		/// <summary>
		/// DispId 49; it takes no arguments and returns nothing.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(49)]
		void AsyncRefresh();

		/// <summary>
		/// DispId 50; it takes no arguments and returns nothing, like AsyncRefresh.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(50)]
		void SyncRefresh();

		/// <summary>
		/// The LongSwap methods use DispIds 51 and 52, which are numbered apart from the 22 to 37
		/// range of the other M methods.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(51)]
		int GetDataLongSwapM([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Writes a 32-bit int for nIndex through DispId 52.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(52)]
		void SetDataLongSwapM([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] int lNewValue);

		/// <summary>
		/// The LongSwap accessor pair shares DispId 53.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(53)]
		[global::System.Runtime.CompilerServices.SpecialName]
		int get_DataLongSwap([global::System.Runtime.InteropServices.In] short nIndex);

		/// <summary>
		/// Writes p1 for nIndex through DispId 53, the same id as get_DataLongSwap.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(53)]
		[global::System.Runtime.CompilerServices.SpecialName]
		void set_DataLongSwap([global::System.Runtime.InteropServices.In] short nIndex, [global::System.Runtime.InteropServices.In] int p1);

		/// <summary>
		/// DispId -552 is the standard OLE control DISPID_ABOUTBOX.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(-552)]
		void AboutBox();

		// Properties the driver sets and reads. Their DispIds are not in this library, so none is
		// given and IDispatch binds them by name.
		string NodeAddress { get; set; }

		/// <summary>
		/// A short, so the values it can hold run from -32768 to 32767.
		/// </summary>
		short TimeoutConnect { get; set; }

		/// <summary>
		/// Also a short, with the same range as TimeoutConnect.
		/// </summary>
		short TimeoutTrans { get; set; }

		/// <summary>
		/// Takes an enumAsmbtcpAddressType. Several names in that enum share the values 0 and 1, so
		/// any of those names sets the same value.
		/// </summary>
		enumAsmbtcpAddressType AddressType { get; set; }

		/// <summary>
		/// Takes an enumAsmbtcpFunction, in which each imbtcp_ name is an alias for a FUNC_MB_
		/// value.
		/// </summary>
		enumAsmbtcpFunction Function { get; set; }

		/// <summary>
		/// The start address is passed as a string rather than a number.
		/// </summary>
		string MemStart { get; set; }

		/// <summary>
		/// A short count, so it cannot go above 32767.
		/// </summary>
		short MemQty { get; set; }

		/// <summary>
		/// Get-only, so C# code can read it but can never assign it.
		/// </summary>
		bool Busy { get; }
	}

	/// <summary>
	/// The callback interface that _DASMBTCPEvents_Event names as its source through
	/// ComEventInterface. It is dispatch-only (InterfaceType 2), and TypeLibType 4096 marks it
	/// dispatchable but not hidden. Its Guid differs from the call interface's Guid.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport, global::System.Runtime.InteropServices.Guid("39323225-249E-11D3-9A83-00609778FE53"), global::System.Runtime.InteropServices.InterfaceType(2), global::System.Runtime.InteropServices.TypeLibType(4096)]
	public interface _DASMBTCPEvents
	{
		/// <summary>
		/// The control invokes DispId 1 with a short result code.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(1)]
		void Complete([global::System.Runtime.InteropServices.In] short nResult);

		/// <summary>
		/// The sender address arrives as a BSTR and is marshaled to a managed string.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime), global::System.Runtime.InteropServices.PreserveSig]
		[global::System.Runtime.InteropServices.DispId(2)]
		void UnsolicitedMessage([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In] string szSenderNodeAddress);
	}

	/// <summary>
	/// ComVisible(false) keeps the delegate out of COM. Its single short parameter matches
	/// _DASMBTCPEvents.Complete, and handlers for the Complete event must have this shape.
	/// </summary>
	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void _DASMBTCPEvents_CompleteEventHandler([global::System.Runtime.InteropServices.In] short nResult);

	/// <summary>
	/// Carries the same BStr marshaling as the sink method, so handlers receive a managed string.
	/// </summary>
	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void _DASMBTCPEvents_UnsolicitedMessageEventHandler([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In] string szSenderNodeAddress);

	/// <summary>
	/// Values 0 and 1 each have more than one name. Enum.GetName or ToString on such a value may
	/// return any of those names, so compare by value, never by name text.
	/// </summary>
	public enum enumAsmbtcpAddressType
	{
		// The address type the driver uses: the Function (read/write coils, inputs or registers)
		// selects the table, and MemStart gives the 5-digit address in it.
		AHYWIRE_USE_SELECTORS = ADDR_TYPE_MODICON_5_DIGIT,
		/// <summary>
		/// 0 is also the value of AHYWIRE_USE_SELECTORS and the hidden ADDR_TYPE_MODICON_PLC.
		/// </summary>
		ADDR_TYPE_MODICON_5_DIGIT = 0,
		/// <summary>
		/// 1 is also the value of the hidden ADDR_TYPE_GENERIC_0_BASED.
		/// </summary>
		ADDR_TYPE_ABSOLUTE_0_BASED = 1,
		ADDR_TYPE_GENERIC_1_BASED = 2,
		/// <summary>
		/// 3 is the only value in this enum with a single name.
		/// </summary>
		ADDR_TYPE_MODICON_6_DIGIT = 3,
		/// <summary>
		/// TypeLibVar 64 hides this alias from type-library browsers; it still compiles and equals
		/// 0.
		/// </summary>
		[global::System.Runtime.InteropServices.TypeLibVar(64)]
		ADDR_TYPE_MODICON_PLC = 0,
		/// <summary>
		/// A hidden alias equal to 1, the same value as ADDR_TYPE_ABSOLUTE_0_BASED.
		/// </summary>
		[global::System.Runtime.InteropServices.TypeLibVar(64)]
		ADDR_TYPE_GENERIC_0_BASED = 1
	}

	/// <summary>
	/// Only 0 and 16 are defined, so a loop from 0 to 1 or a plain cast of another number yields an
	/// undefined member.
	/// </summary>
	public enum enumAsmbtcpDataMode
	{
		DATA_MODE_MB_RTU = 0,
		/// <summary>
		/// 16 is 0x10, a single bit above the 0 of DATA_MODE_MB_RTU.
		/// </summary>
		DATA_MODE_MB_RTU_WORD_SWAP = 16
	}

	/// <summary>
	/// The imbtcp_ names refer forward to FUNC_MB_ members declared below, which C# allows inside
	/// one enum. Each alias takes its target's value, for example imbtcp_function_read_holdingregs
	/// is 3.
	/// </summary>
	public enum enumAsmbtcpFunction
	{
		// The names the driver uses (Modbus function codes 1, 2, 3, 4, 5, 6, 16).
		imbtcp_function_read_coilstatus = FUNC_MB_READ_COIL_STATUS,
		/// <summary>
		/// Equal to FUNC_MB_READ_INPUT_STATUS, which is 2.
		/// </summary>
		imbtcp_function_read_in_status = FUNC_MB_READ_INPUT_STATUS,
		imbtcp_function_read_holdingregs = FUNC_MB_READ_HOLDING_REGISTERS,
		imbtcp_function_read_input_regs = FUNC_MB_READ_INPUT_REGISTERS,
		/// <summary>
		/// Equal to FUNC_MB_FORCE_SINGLE_COIL, which is 5.
		/// </summary>
		imbtcp_function_set_one_coil = FUNC_MB_FORCE_SINGLE_COIL,
		imbtcp_function_write_holdingreg = FUNC_MB_PRESET_SINGLE_REGISTER,
		/// <summary>
		/// Equal to FUNC_MB_PRESET_MULTIPLE_REGISTERS, which is 16, not 15.
		/// </summary>
		imbtcp_function_write_multholdingregs = FUNC_MB_PRESET_MULTIPLE_REGISTERS,
		FUNC_MB_READ_COIL_STATUS = 1,
		FUNC_MB_READ_INPUT_STATUS = 2,
		FUNC_MB_READ_HOLDING_REGISTERS = 3,
		FUNC_MB_READ_INPUT_REGISTERS = 4,
		FUNC_MB_FORCE_SINGLE_COIL = 5,
		FUNC_MB_PRESET_SINGLE_REGISTER = 6,
		/// <summary>
		/// Values 7, 15, 17 and up have no imbtcp_ alias, so only the FUNC_MB_ names reach them.
		/// </summary>
		FUNC_MB_READ_EXCEPTION_STATUS = 7,
		FUNC_MB_FORCE_MULTIPLE_COILS = 15,
		FUNC_MB_PRESET_MULTIPLE_REGISTERS = 16,
		FUNC_MB_REPORT_SLAVE_ID = 17,
		FUNC_MB_READ_GENERAL_REFERENCE = 20,
		FUNC_MB_WRITE_GENERAL_REFERENCE = 21,
		/// <summary>
		/// 100 is declared between 21 and 22. Enum.GetValues sorts by value, so it lists 100 last,
		/// after 23.
		/// </summary>
		FUNC_MB_SCATTERED_READ = 100,
		FUNC_MB_MASK_WRITE_4X = 22,
		FUNC_MB_READ_WRITE_4X = 23
	}

	/// <summary>
	/// The coclass interface: the dispatch interface together with the control's events.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport, global::System.Runtime.InteropServices.Guid("39323224-249E-11D3-9A83-00609778FE53"), global::System.Runtime.InteropServices.CoClass(typeof(ASMBTCPClass))]
	public interface ASMBTCP : _DASMBTCP, _DASMBTCPEvents_Event
	{
	}

	/// <summary>
	/// The .NET view of _DASMBTCPEvents; on a COM object the event provider connects the handlers.
	/// </summary>
	[global::System.Runtime.InteropServices.ComEventInterface(typeof(_DASMBTCPEvents), typeof(_DASMBTCPEvents_EventProvider)), global::System.Runtime.InteropServices.TypeLibType(16), global::System.Runtime.InteropServices.ComVisible(false)]
	public interface _DASMBTCPEvents_Event
	{
		/// <summary>
		/// Handlers receive the short nResult that the control passes to _DASMBTCPEvents.Complete
		/// at DispId 1.
		/// </summary>
		event _DASMBTCPEvents_CompleteEventHandler Complete;

		/// <summary>
		/// Handlers receive the sender address string from _DASMBTCPEvents.UnsolicitedMessage at
		/// DispId 2.
		/// </summary>
		event _DASMBTCPEvents_UnsolicitedMessageEventHandler UnsolicitedMessage;
	}
}
