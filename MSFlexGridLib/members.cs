/*
 * Declares the managed COM interop surface for a grid control, for the data-object types that go
 * with it, and for a set of named integer codes. IMSFlexGrid lists the control's methods and
 * indexed properties as paired get_/set_ methods that share one DispId. MSFlexGridClass repeats
 * each of those members as an extern virtual method, so constructing the class activates the COM
 * object by its Guid and every call is forwarded to that object. IVBDataObject and
 * IVBDataObjectFiles expose a data object and its file-name list, and the list can be walked with
 * foreach through a custom marshaler. No state is kept on the managed side, so each getter or
 * setter reads or writes the live COM object at the moment of the call.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace MSFlexGridLib
{
    /// <summary>
    /// No InterfaceType attribute is given, so the runtime treats this interface as dual. The
    /// declaration order of its members therefore fixes their vtable slots, and inserting or
    /// reordering members would send early-bound calls to the wrong native method, while the DispId
    /// on each member is what late-bound callers use.
    /// </summary>
    [Guid("5F4DF280-531B-11CF-91F6-C2863C385E30")]
    [TypeLibType((short) 4304)]
    [ComImport]
    public interface IMSFlexGrid
    {
        /// <summary>
        /// PreserveSig with a void return means a failing HRESULT from this call is dropped instead
        /// of being turned into an exception; Clear and Refresh below are declared the same way,
        /// while the other members raise an exception on a failure HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc((short) 64)]
        [DispId(-552)]
        void AboutBox();

        /// <summary>
        /// SpecialName marks get_ and set_ methods as property accessors; a getter and setter with
        /// the same DispId, here 56, are the two halves of one indexed COM property, with the int
        /// index argument choosing the entry.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(56)]
        short get_ColAlignment([In] int index);

        [DispId(56)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColAlignment([In] int index, [In] short ColAlignment);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(57)]
        [SpecialName]
        int get_ColWidth([In] int index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(57)]
        [SpecialName]
        void set_ColWidth([In] int index, [In] int ColWidth);

        [SpecialName]
        [DispId(58)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int get_RowHeight([In] int index);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(58)]
        void set_RowHeight([In] int index, [In] int RowHeight);

        [DispId(59)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_MergeRow([In] int index);

        [DispId(59)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_MergeRow([In] int index, [In] bool MergeRow);

        [DispId(60)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_MergeCol([In] int index);

        [SpecialName]
        [DispId(60)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_MergeCol([In] int index, [In] bool MergeCol);

        /// <summary>
        /// RowPosition and ColPosition are declared with setters only, so from managed code they
        /// are write-only; p1 is the value written for the given index.
        /// </summary>
        [SpecialName]
        [DispId(61)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_RowPosition([In] int index, [In] int p1);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(62)]
        [SpecialName]
        void set_ColPosition([In] int index, [In] int p1);

        /// <summary>
        /// RowData and ColData hold one int per index inside the COM object, and the value written
        /// by a setter is read back through the getter that shares its DispId.
        /// </summary>
        [SpecialName]
        [DispId(63)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int get_RowData([In] int index);

        [DispId(63)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_RowData([In] int index, [In] int RowData);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(64)]
        int get_ColData([In] int index);

        [SpecialName]
        [DispId(64)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColData([In] int index, [In] int ColData);

        /// <summary>
        /// TextMatrix is the only property here indexed by two arguments, with Row before Col in
        /// both accessors, and its text crosses the boundary as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(65)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_TextMatrix([In] int Row, [In] int Col);

        [DispId(65)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_TextMatrix([In] int Row, [In] int Col, [MarshalAs(UnmanagedType.BStr), In] string TextMatrix);

        /// <summary>
        /// The index is an optional VARIANT rather than an int, so callers may pass any boxed value
        /// or leave it out, while the item text travels as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(66)]
        void AddItem([In] [MarshalAs(UnmanagedType.BStr)] string Item, [Optional, In] [MarshalAs(UnmanagedType.Struct)] object index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(67)]
        void RemoveItem([In] int index);

        [DispId(68)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Clear();

        [DispId(-550)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Refresh();

        /// <summary>
        /// RowIsVisible, ColIsVisible, RowPos and ColPos have getters only and so are read-only
        /// from managed code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(85)]
        bool get_RowIsVisible([In] int index);

        [DispId(86)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ColIsVisible([In] int index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(87)]
        int get_RowPos([In] int index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(88)]
        int get_ColPos([In] int index);

        [SpecialName]
        [DispId(90)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short get_FixedAlignment([In] int index);

        [SpecialName]
        [DispId(90)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_FixedAlignment([In] int index, [In] short FixedAlignment);

        [DispId(1552)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OLEDrag();
    }

    /// <summary>
    /// Data object interface that exchanges values as VARIANTs and identifies formats by short
    /// codes; as with IMSFlexGrid, member order fixes the vtable slots.
    /// </summary>
    [Guid("2334D2B1-713E-11CF-8AE5-00AA00C00905")]
    [TypeLibType((short) 4304)]
    [ComImport]
    public interface IVBDataObject
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        void Clear();

        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object GetData([In] short sFormat);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        bool GetFormat([In] short sFormat);

        /// <summary>
        /// Both arguments are optional VARIANTs, so SetData can be called with a value, a format,
        /// both, or neither.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetData([In] [MarshalAs(UnmanagedType.Struct)] [Optional] object vValue, [In] [MarshalAs(UnmanagedType.Struct)] [Optional] object vFormat);
    }

    /// <summary>
    /// Derives from IEnumerable so that foreach works on the file list, with the GetEnumerator
    /// declared below satisfying that interface.
    /// </summary>
    [TypeLibType((short) 4304)]
    [Guid("2334D2B3-713E-11CF-8AE5-00AA00C00905")]
    [ComImport]
    public interface IVBDataObjectFiles : IEnumerable
    {
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Add([In] [MarshalAs(UnmanagedType.BStr)] string bstrFilename, [MarshalAs(UnmanagedType.Struct), In] [Optional] object vIndex);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        void Clear();

        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Remove([In] [MarshalAs(UnmanagedType.Struct)] object vIndex);

        /// <summary>
        /// The custom marshaler wraps the COM enumerator returned by this call in a .NET
        /// IEnumerator, which is what lets foreach walk the file names.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short) 64)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Creatable COM class: constructing it activates the COM object registered under this Guid,
    /// and the runtime forwards every extern method below to that object, so none of them has a
    /// managed body. Each member keeps the same DispId and signature as in IMSFlexGrid so that both
    /// views of the object bind alike. ComSourceInterfaces names the event source as a
    /// null-separated list ended by two nulls.
    /// </summary>
    [ClassInterface((short) 0)]
    [TypeLibType((short) 38)]
    [Guid("6262D3A0-531B-11CF-91F6-C2863C385E30")]
    [ComSourceInterfaces("MSFlexGridLib.DMSFlexGridEvents\0\0")]
    [ComImport]
    public class MSFlexGridClass : IMSFlexGrid, MSFlexGrid, DMSFlexGridEvents_Event
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-552)]
        [TypeLibFunc((short) 64)]
        public virtual extern void AboutBox();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(56)]
        public virtual extern short get_ColAlignment([In] int index);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(56)]
        public virtual extern void set_ColAlignment([In] int index, [In] short ColAlignment);

        [DispId(57)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_ColWidth([In] int index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(57)]
        [SpecialName]
        public virtual extern void set_ColWidth([In] int index, [In] int ColWidth);

        [SpecialName]
        [DispId(58)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_RowHeight([In] int index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(58)]
        [SpecialName]
        public virtual extern void set_RowHeight([In] int index, [In] int RowHeight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(59)]
        public virtual extern bool get_MergeRow([In] int index);

        [DispId(59)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_MergeRow([In] int index, [In] bool MergeRow);

        [SpecialName]
        [DispId(60)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_MergeCol([In] int index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(60)]
        public virtual extern void set_MergeCol([In] int index, [In] bool MergeCol);

        [SpecialName]
        [DispId(61)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_RowPosition([In] int index, [In] int p1);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(62)]
        public virtual extern void set_ColPosition([In] int index, [In] int p1);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(63)]
        public virtual extern int get_RowData([In] int index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(63)]
        [SpecialName]
        public virtual extern void set_RowData([In] int index, [In] int RowData);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(64)]
        public virtual extern int get_ColData([In] int index);

        [DispId(64)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_ColData([In] int index, [In] int ColData);

        [DispId(65)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern string get_TextMatrix([In] int Row, [In] int Col);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(65)]
        public virtual extern void set_TextMatrix([In] int Row, [In] int Col, [MarshalAs(UnmanagedType.BStr), In] string TextMatrix);

        /// <summary>
        /// Same shape as the interface member: the optional index goes over as a VARIANT, and an
        /// omitted value is left for the COM side to handle.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(66)]
        public virtual extern void AddItem([MarshalAs(UnmanagedType.BStr), In] string Item, [Optional, MarshalAs(UnmanagedType.Struct), In] object index);

        [DispId(67)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveItem([In] int index);

        /// <summary>
        /// Like AboutBox and Refresh, Clear keeps PreserveSig, so on this class a failing HRESULT
        /// from it is dropped instead of raising an exception.
        /// </summary>
        [DispId(68)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Clear();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-550)]
        public virtual extern void Refresh();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(85)]
        [SpecialName]
        public virtual extern bool get_RowIsVisible([In] int index);

        [SpecialName]
        [DispId(86)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ColIsVisible([In] int index);

        [SpecialName]
        [DispId(87)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_RowPos([In] int index);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(88)]
        public virtual extern int get_ColPos([In] int index);

        [DispId(90)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern short get_FixedAlignment([In] int index);

        [SpecialName]
        [DispId(90)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_FixedAlignment([In] int index, [In] short FixedAlignment);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1552)]
        public virtual extern void OLEDrag();
    }

    /// <summary>
    /// Values run 0 to 4 with flexMergeNever at 0, so default(MergeCellsSettings) and an
    /// uninitialised field both read as flexMergeNever.
    /// </summary>
    public enum MergeCellsSettings
    {
        flexMergeNever = 0,
        flexMergeFree = 1,
        flexMergeRestrictRows = 2,
        flexMergeRestrictColumns = 3,
        flexMergeRestrictAll = 4,
    }

    /// <summary>
    /// Values 0 to 15 are contiguous, then flexCustom jumps to 99. Any loop or range check from 0
    /// up to the member count would therefore miss it, and a value such as 16 casts without error
    /// even though Enum.IsDefined reports it as undefined.
    /// </summary>
    public enum MousePointerSettings
    {
        flexDefault = 0,
        flexArrow = 1,
        flexCross = 2,
        flexIBeam = 3,
        flexIcon = 4,
        flexSize = 5,
        flexSizeNESW = 6,
        flexSizeNS = 7,
        flexSizeNWSE = 8,
        flexSizeEW = 9,
        flexUpArrow = 10,
        flexHourglass = 11,
        flexNoDrop = 12,
        flexArrowHourGlass = 13,
        flexArrowQuestion = 14,
        flexSizeAll = 15,
        flexCustom = 99,
    }

    /// <summary>
    /// Members carry no explicit values, so flexOLEDragManual is 0 and flexOLEDragAutomatic is 1,
    /// and reordering them would swap the numbers; the same holds for OLEDropConstants below.
    /// </summary>
    [Guid("D8898460-742F-11CF-8AEA-00AA00C00905")]
    public enum OLEDragConstants
    {
        flexOLEDragManual,
        flexOLEDragAutomatic,
    }

    [Guid("D8898461-742F-11CF-8AEA-00AA00C00905")]
    public enum OLEDropConstants
    {
        flexOLEDropNone,
        flexOLEDropManual,
    }

    [Guid("D8898463-742F-11CF-8AEA-00AA00C00905")]
    public enum OLEDropEffectConstants
    {
        flexOLEDropEffectNone,
        flexOLEDropEffectCopy,
        flexOLEDropEffectMove,
        /// <summary>
        /// 0x80000000 does not fit a positive int, so it is written as int.MinValue; it sets only
        /// the sign bit and so shares no bit with Copy (1) or Move (2).
        /// </summary>
        flexOLEDropEffectScroll = -2147483648, // 0x80000000
    }

    public enum PictureTypeSettings
    {
        flexPictureColor = 0,
        flexPictureMonochrome = 1,
    }

    /// <summary>
    /// flexScrollBarBoth (3) equals flexScrollBarHorizontal (1) OR flexScrollBarVertical (2)
    /// bitwise, although the enum carries no Flags attribute.
    /// </summary>
    public enum ScrollBarsSettings
    {
        flexScrollBarNone = 0,
        flexScrollBarHorizontal = 1,
        flexScrollBarVertical = 2,
        flexScrollBarBoth = 3,
    }

    public enum SelectionModeSettings
    {
        flexSelectionFree = 0,
        flexSelectionByRow = 1,
        flexSelectionByColumn = 2,
    }

    /// <summary>
    /// After flexSortNone, the codes come in ascending and descending pairs, with the ascending
    /// code odd and the descending code even. For example, numeric sorting is 3 and 4, so adding 1
    /// to an ascending code gives its descending partner.
    /// </summary>
    public enum SortSettings
    {
        flexSortNone = 0,
        flexSortGenericAscending = 1,
        flexSortGenericDescending = 2,
        flexSortNumericAscending = 3,
        flexSortNumericDescending = 4,
        flexSortStringNoCaseAscending = 5,
        flexSortStringNoCaseDescending = 6,
        flexSortStringAscending = 7,
        flexSortStringDescending = 8,
    }

    /// <summary>
    /// flexTextRaisedLight (3) and flexTextInsetLight (4) follow the plain styles in the same order
    /// as flexTextRaised (1) and flexTextInset (2), so each light variant is its plain style plus
    /// 2.
    /// </summary>
    public enum TextStyleSettings
    {
        flexTextFlat = 0,
        flexTextRaised = 1,
        flexTextInset = 2,
        flexTextRaisedLight = 3,
        flexTextInsetLight = 4,
    }
}
