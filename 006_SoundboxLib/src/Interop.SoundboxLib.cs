/*
 * Declares the managed views of a COM control's types, so that .NET code can create the control
 * and call it. SoundboxClass is the creatable class, and each interface it lists carries a GUID
 * the runtime uses to query the native object for that interface. Each extern method forwards its
 * call to the native implementation through the runtime callable wrapper. Sample and serialized
 * data cross the boundary as SAFEARRAYs, laid out by tagSAFEARRAY and tagSAFEARRAYBOUND. Events
 * come back through _DSoundboxEvents, and _DSoundboxEvents_SinkHelper keeps the connection cookie
 * for each subscription.
 */
namespace SoundboxLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System;
    
    
    /// <summary>
    /// Receives the control's events on the managed side. With ClassInterface None, COM sees this
    /// sink only through _DSoundboxEvents and gets no generated class interface. FHidden keeps it
    /// out of type browsers.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class _DSoundboxEvents_SinkHelper : _DSoundboxEvents
    {
        
        /// <summary>
        /// Holds the cookie returned when this sink is connected to the control's connection point.
        /// The same value identifies the sink when it is disconnected, so it must not be changed
        /// while the sink is attached.
        /// </summary>
        public int m_dwCookie;
        
        internal _DSoundboxEvents_SinkHelper()
        {
            // Zero marks a sink that is not yet connected.
            this.m_dwCookie = 0;
        }
    }
    
    /// <summary>
    /// Loads, sizes and tunes the control's audio source. None of these methods is PreserveSig, so
    /// a failing HRESULT from the native side surfaces as a COMException rather than a return
    /// value.
    /// </summary>
    [ComImport()]
    [Guid("3060E7BA-32B7-4183-BB83-63147316436D")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IAbstractClip
    {
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OpenFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Create();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void QueryCreationMode(out uint pdwFlags);
        
        /// <summary>
        /// Sample rate and channel count travel as a 32-bit int and a 16-bit short, matching the
        /// native parameter widths.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetRenderFormat([In] int nSamplesPerSec, [In] short nChannels);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetName([Out][MarshalAs(UnmanagedType.BStr)] out string pbstrName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetOriginalLength(out long pnSampleCount);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetFileFilterText([Out][MarshalAs(UnmanagedType.BStr)] out string pbstrFileFilter);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetOriginalTempo(out float pfTempoInBPM, [In] int nPosition, [In] int bIntegralBeatCount);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetSourceChannels(out short pnChannelCount);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetTempoScale([In] float fTempoScale, [In] float fMasterTempo);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLoopedLength([In] long nLengthInSamples);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetLoopedLength(out long pnLengthInSamples);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ShowEditor();
        
        /// <summary>
        /// The host object is marshaled as a bare IUnknown, so any COM-visible object can be
        /// passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetHost([MarshalAs(UnmanagedType.IUnknown)] object punkHost);
    }
    
    /// <summary>
    /// Reads audio through a handle-based sequence. Open yields a handle, Seek and Read take that
    /// same handle, and Close releases it. A handle should not be used after Close.
    /// </summary>
    [ComImport()]
    [Guid("D17177DF-0317-4595-97A7-58EFF89C4364")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IAudioReader
    {
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Open(out ulong pnHandle);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Seek([In] ulong nHandle, [In] long nPosition);
        
        /// <summary>
        /// The SAFEARRAY header is passed by reference in both directions, so the native side can
        /// write into or replace the buffer the caller supplied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read([In] ulong nHandle, [In][Out] ref tagSAFEARRAY psaAudio);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Close([In] ulong nHandle);
    }
    
    /// <summary>
    /// Saves and restores the control's state as a SAFEARRAY of bytes.
    /// </summary>
    [ComImport()]
    [ComConversionLoss()]
    [Guid("A5C799F7-533F-4D81-ADA8-C5B23364B1C8")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface ISerializable
    {
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CreateFromSerialization([In] ref tagSAFEARRAY psaData);
        
        /// <summary>
        /// The IntPtr is passed by value, so the caller must supply the address of a pointer-sized
        /// slot, and the native side writes the new SAFEARRAY pointer into it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Serialize([Out] IntPtr ppsaData);
    }
    
    /// <summary>
    /// Produces visual renderings of a sample range, either as a picture or as a curve.
    /// </summary>
    [ComImport()]
    [Guid("67D049CC-C3BB-47A5-9C15-5534334D4000")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    [ComConversionLoss()]
    public interface IVisualReader
    {
        
        /// <summary>
        /// A bool out-parameter marshals by default as a 4-byte Win32 BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void QueryBitmapSupport(out bool pbSupportsBitmap);
        
        /// <summary>
        /// The returned picture arrives as a stdole IPicture interface pointer, which the runtime
        /// wraps.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        stdole.IPicture GetBitmap([In] long nBegin, [In] long nEnd, [In] short nWidth, [In] short nHeight);
        
        /// <summary>
        /// As with Serialize, ppsaCurve is an address the caller provides, and the native side
        /// writes the curve array's pointer there.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetCurve([In] long nBegin, [In] long nEnd, [In] int nWidth, [Out] IntPtr ppsaCurve);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetProgress(out short pnProgressInPercent);
    }
    
    /// <summary>
    /// The GUID is the class identifier used to create the native object. FCanCreate lets it be
    /// instantiated, and ComSourceInterfaces names _DSoundboxEvents as the outgoing event
    /// interface, with the null-terminated list format the attribute requires.
    /// </summary>
    [Guid("C65055FA-6F66-41B4-8BEC-3929901F8275")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    [ComSourceInterfaces("SoundboxLib._DSoundboxEvents\x0\x0")]
    [ComImport()]
    public class SoundboxClass : _DSoundbox, Soundbox, _DSoundboxEvents_Event, IAbstractClip, IVisualReader, IAudioReader, ISerializable
    {
        
        /// <summary>
        /// PreserveSig with a void return means a failing HRESULT from AboutBox is not turned into
        /// an exception.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void AboutBox();
        
        /// <summary>
        /// Each extern member here implements the matching interface method; calls are routed to
        /// the native object through the interface with the same signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OpenFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Create();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QueryCreationMode(out uint pdwFlags);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetRenderFormat([In] int nSamplesPerSec, [In] short nChannels);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetName([Out][MarshalAs(UnmanagedType.BStr)] out string pbstrName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetOriginalLength(out long pnSampleCount);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetFileFilterText([Out][MarshalAs(UnmanagedType.BStr)] out string pbstrFileFilter);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetOriginalTempo(out float pfTempoInBPM, [In] int nPosition, [In] int bIntegralBeatCount);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetSourceChannels(out short pnChannelCount);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetTempoScale([In] float fTempoScale, [In] float fMasterTempo);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetLoopedLength([In] long nLengthInSamples);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetLoopedLength(out long pnLengthInSamples);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ShowEditor();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetHost([MarshalAs(UnmanagedType.IUnknown)] object punkHost);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QueryBitmapSupport(out bool pbSupportsBitmap);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern stdole.IPicture GetBitmap([In] long nBegin, [In] long nEnd, [In] short nWidth, [In] short nHeight);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetCurve([In] long nBegin, [In] long nEnd, [In] int nWidth, [Out] IntPtr ppsaCurve);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetProgress(out short pnProgressInPercent);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Open(out ulong pnHandle);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Seek([In] ulong nHandle, [In] long nPosition);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Read([In] ulong nHandle, [In][Out] ref tagSAFEARRAY psaAudio);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Close([In] ulong nHandle);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CreateFromSerialization([In] ref tagSAFEARRAY psaData);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Serialize([Out] IntPtr ppsaData);
    }
    
    /// <summary>
    /// Dispatch-only interface, so calls go through IDispatch by DispId rather than through vtable
    /// slots.
    /// </summary>
    [ComImport()]
    [Guid("655456F2-F7C4-4D9A-AA54-5664A008F7B1")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _DSoundbox
    {
        
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AboutBox();
    }
    
    /// <summary>
    /// Shares _DSoundbox's GUID. The CoClass attribute lets C# code write new Soundbox(), which
    /// creates a SoundboxClass instance.
    /// </summary>
    [ComImport()]
    [Guid("655456F2-F7C4-4D9A-AA54-5664A008F7B1")]
    [CoClass(typeof(SoundboxClass))]
    public interface Soundbox : _DSoundbox
    {
    }
    
    /// <summary>
    /// The outgoing event interface the sink implements; it declares no events.
    /// </summary>
    [ComImport()]
    [Guid("A411E4AE-E40F-481D-99C0-0C1367C12669")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _DSoundboxEvents
    {
    }
    
    /// <summary>
    /// Not visible to COM. ComEventInterface pairs the event interface with the provider type that
    /// the runtime uses to add and remove event handlers.
    /// </summary>
    [ComEventInterface(typeof(_DSoundboxEvents), typeof(_DSoundboxEvents_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface _DSoundboxEvents_Event
    {
    }
    
    /// <summary>
    /// Mirrors the native SAFEARRAY header with 4-byte packing, so field offsets match what the
    /// native side reads.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    [ComConversionLoss()]
    public struct tagSAFEARRAY
    {
        
        public ushort cDims;
        
        public ushort fFeatures;
        
        public uint cbElements;

        public uint cLocks;
        
        /// <summary>
        /// Points at the first element. The total byte size is cbElements times the product of
        /// every dimension's cElements.
        /// </summary>
        public IntPtr pvData;
        
        /// <summary>
        /// Kept as a raw pointer, so the bounds must be read by hand, one tagSAFEARRAYBOUND for
        /// each of the cDims dimensions.
        /// </summary>
        [ComConversionLoss()]
        public IntPtr rgsabound;

        }
    
    /// <summary>
    /// Bounds of one SAFEARRAY dimension.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct tagSAFEARRAYBOUND
    {
        
        public uint cElements;
        
        /// <summary>
        /// Index of the first element. For example, lLbound 1 with cElements 4 gives valid indices
        /// 1 through 4.
        /// </summary>
        public int lLbound;
    }
}
