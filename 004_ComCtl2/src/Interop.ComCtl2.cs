/*
 * Declares managed bindings to a COM type library for an up-down spin control and its
 * drag-and-drop data objects, so every call is routed to the registered COM object rather than to
 * managed code. UpDown pairs the dual IUpDown interface with UpDownClass through CoClass, and
 * UpDownClass supplies the members as extern internal calls. The enums carry the library's drop,
 * drop-effect and orientation codes. IVBDataObject and IVBDataObjectFiles describe the data
 * object's formats and its file list.
 */
namespace ComCtl2
{
    using System;
    using System.Collections;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;

    [ComImport, Guid("FF3626A0-1B7B-11CF-9D53-00AA003C9CB6"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), DefaultMember("Value")]
    public interface IUpDown
    {
        /// <summary>
        /// The let_ prefix plus SpecialName marks this as the assigning accessor of the property at
        /// dispatch id 4, and the object argument is marshalled as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4), SpecialName]
        void let_BuddyControl([MarshalAs(UnmanagedType.Struct), In] object pvarBuddyCtl);
        /// <summary>
        /// PreserveSig keeps the signature exactly as written instead of turning an HRESULT return
        /// into an exception.
        /// </summary>
        [DispId(-552), TypeLibFunc(TypeLibFuncFlags.FHidden), PreserveSig, MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AboutBox();
        [DispId(0x610), MethodImpl(MethodImplOptions.InternalCall)]
        void OLEDrag();
    }

    /// <summary>
    /// Sharing IUpDown's GUID while naming UpDownClass as its CoClass lets C# write new UpDown()
    /// and get an UpDownClass instance.
    /// </summary>
    [ComImport, Guid("FF3626A0-1B7B-11CF-9D53-00AA003C9CB6"), CoClass(typeof(UpDownClass))]
    public interface UpDown : IUpDown
    {
    }

    [TypeLibType(TypeLibTypeFlags.FHidden), ComVisible(false)]
    public interface DUpDownEvents_Event
    {
    }

    [Guid("D8898463-742F-11CF-8AEA-00AA00C00905")]
    public enum OLEDropEffectConstants
    {
        cc2OLEDropEffectCopy = 1,
        cc2OLEDropEffectMove = 2,
        cc2OLEDropEffectNone = 0,
        /// <summary>
        /// This value sets only the sign bit, int.MinValue, so it can be combined with Copy or Move
        /// as a flag.
        /// </summary>
        cc2OLEDropEffectScroll = -2147483648
    }

    [Guid("D8898461-742F-11CF-8AEA-00AA00C00905")]
    public enum OLEDropConstants
    {
        cc2OLEDropManual = 1,
        cc2OLEDropNone = 0
    }

    [Guid("C848E2D1-7161-11CF-955E-0020AFC28C3B")]
    public enum OrientationConstants
    {
        cc2OrientationHorizontal = 1,
        cc2OrientationVertical = 0
    }

    /// <summary>
    /// The source-interface string is a null-separated list ending in a double null, and
    /// ClassInterface None stops the runtime from generating an extra class interface.
    /// </summary>
    [ComImport, ComSourceInterfaces("ComCtl2.DUpDownEvents\0\0"), DefaultMember("Value"), Guid("026371C0-1B7C-11CF-9D53-00AA003C9CB6"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None)]
    public class UpDownClass : IUpDown, UpDown, DUpDownEvents_Event
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4), SpecialName]
        public virtual extern void let_BuddyControl([In, MarshalAs(UnmanagedType.Struct)] object pvarBuddyCtl);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-552), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void AboutBox();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x610)]
        public virtual extern void OLEDrag();
    }

    [ComImport, Guid("2334D2B1-713E-11CF-8AE5-00AA00C00905"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IVBDataObject
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        void Clear();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetData([In] short sFormat);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        bool GetFormat([In] short sFormat);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        void SetData([Optional, MarshalAs(UnmanagedType.Struct), In] object vValue, [Optional, MarshalAs(UnmanagedType.Struct), In] object vFormat);
    }

    [ComImport, Guid("2334D2B3-713E-11CF-8AE5-00AA00C00905"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IVBDataObjectFiles : IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        void Add([In, MarshalAs(UnmanagedType.BStr)] string bstrFilename, [Optional, MarshalAs(UnmanagedType.Struct), In] object vIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        void Clear();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        void Remove([MarshalAs(UnmanagedType.Struct), In] object vIndex);
        /// <summary>
        /// Dispatch id -4 is the standard new-enumerator id, and the custom marshaler wraps the
        /// returned COM enumerator as an IEnumerator so foreach works over the files.
        /// </summary>
        [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();
    }
}
