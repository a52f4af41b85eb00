/*
 * Declares the managed view of a COM component whose top object, cMP3TagsClass, offers Init and
 * DeInit plus two read-only properties that return ID3v1 and ID3v2 tag objects, each with a file
 * path, text fields, a byte genre, a GenreName lookup and an Update call. Each public interface
 * carries its dual interface's GUID and a CoClass attribute, so C# code can write new cMP3Tags()
 * and get a cMP3TagsClass whose extern members go to the component by DispId. The event side ties
 * the source interface __cMP3Tags, through ComEventInterface, to an event provider. That provider
 * finds the matching connection point by the interface's GUID and, when disposed, detaches each
 * sink helper by the cookie it holds.
 */
namespace MP3_TAGS_ACTIVEX {

    /// <summary>
    /// Helper class that implements the [__cMP3Tags] interface
    /// </summary>
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class __cMP3Tags_SinkHelper : __cMP3Tags {
        
        /// <summary>
        /// The cookie the connection point returns when this sink is advised; Finalize passes it
        /// back to Unadvise, so it must stay unchanged while the sink is attached.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// The constructor is internal, so only code in this assembly makes sink helpers; the
        /// cookie starts at zero until a real advise result is stored.
        /// </summary>
        internal __cMP3Tags_SinkHelper() {
            this.m_dwCookie = 0;
        }
    }

    /// <summary>
    /// The component's event interface. Its GUID is the one EventProvider.Init looks up; no
    /// code raises or handles an event, so it declares none.
    /// </summary>
    [global::System.Runtime.InteropServices.InterfaceTypeAttribute(global::System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [global::System.Runtime.InteropServices.GuidAttribute("426F7280-4372-4998-9083-C1C768A55637")]
    [global::System.Runtime.InteropServices.ComImport()]
    public interface __cMP3Tags {
    }

    /// <summary>
    /// ComEventInterface links this interface to the source interface __cMP3Tags and to
    /// __cMP3Tags_EventProvider, which the runtime uses when handlers are hooked on a
    /// cMP3TagsClass, since that class implements this interface.
    /// </summary>
    [global::System.Runtime.InteropServices.ComEventInterfaceAttribute(typeof(__cMP3Tags), typeof(__cMP3Tags_EventProvider))]
    public interface __cMP3Tags_Event {
    }

    /// <summary>
    /// Shares its GUID with _cMP3Tags and names cMP3TagsClass as its coclass, so "new cMP3Tags()"
    /// in C# creates that class and returns it as this interface.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("5A6FC625-4490-49E3-B4D5-8726DFC4BDB6")]
    [global::System.Runtime.InteropServices.CoClassAttribute(typeof(cMP3TagsClass))]
    [global::System.Runtime.InteropServices.ComImport()]
    public interface cMP3Tags : _cMP3Tags {
    }

    /// <summary>
    /// Same pattern as cMP3Tags: the GUID is that of _cMP3ID3v1, and CoClass points construction at
    /// cMP3ID3v1Class, whose own GUID differs.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("251290F4-1A5C-4DEB-9331-066D6F844F5E")]
    [global::System.Runtime.InteropServices.CoClassAttribute(typeof(cMP3ID3v1Class))]
    [global::System.Runtime.InteropServices.ComImport()]
    public interface cMP3ID3v1 : _cMP3ID3v1 {
    }

    /// <summary>
    /// Same pattern again for the ID3v2 object: GUID of _cMP3ID3v2, construction routed to
    /// cMP3ID3v2Class.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("4D003FE5-378D-44BF-BA39-C666E5BD9F55")]
    [global::System.Runtime.InteropServices.CoClassAttribute(typeof(cMP3ID3v2Class))]
    [global::System.Runtime.InteropServices.ComImport()]
    public interface cMP3ID3v2 : _cMP3ID3v2 {
    }

    /// <summary>
    /// EventProvider implementation for COM connection points.
    /// </summary>
    internal sealed partial class __cMP3Tags_EventProvider : __cMP3Tags_Event, System.IDisposable {
        
        /// <summary>
        /// The source object, reached through the connection-point container interface; set once by
        /// the constructor and used only by Init to find the connection point.
        /// </summary>
        private System.Runtime.InteropServices.UCOMIConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// The sink helpers whose cookies Finalize unadvises; it stays null until Init runs, which
        /// is what Finalize's null check tests.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        /// <summary>
        /// The connection point found by Init; every Unadvise in Finalize goes through it.
        /// </summary>
        private System.Runtime.InteropServices.UCOMIConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Initialize the connection point
        /// </summary>
        private void Init() {
            // Starts as null and is filled by the out argument of FindConnectionPoint on the next
            // lines.
            System.Runtime.InteropServices.UCOMIConnectionPoint cp = null;
            // The connection point is looked up by the identifier of the event interface the
            // component exposes.
            System.Guid eventInterfaceId = typeof(__cMP3Tags).GUID;
            // The container writes the matching connection point into cp; the GUID is passed by
            // ref only because the interop signature declares it that way.
            m_ConnectionPointContainer.FindConnectionPoint(ref eventInterfaceId, out cp);
            // Kept in a field because Finalize later unadvises each sink through this same
            // connection point.
            this.m_ConnectionPoint = cp;
            // The list is made here, not in the constructor, so both fields are set together by
            // the time Finalize walks the list.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Create the EventProvider object
        /// </summary>
        public __cMP3Tags_EventProvider(object container) {
            // Only stores the container; the cast throws InvalidCastException at construction if
            // the object does not implement the connection-point container interface, and no
            // connection point is looked up until Init.
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.UCOMIConnectionPointContainer)(container));
        }
        
        /// <summary>
        /// Dispose method
        /// </summary>
        public void Dispose() {
            // Detaches the sinks first, using the fields that Init set.
            this.Finalize();
            // Tells the runtime not to finalize this object after Dispose has already released its
            // sinks.
            System.GC.SuppressFinalize(this);
        }

        /// <summary>
        /// Detaches every sink helper from the connection point by the cookie it was advised with.
        /// A provider whose Init never ran has no sinks to detach.
        /// </summary>
        public void Finalize() {
            // Also covers a provider that was constructed but had Init skipped, since the
            // connection point field would then be null too.
            if (this.m_aEventSinkHelpers == null) {
                return;
            }
            // Each element is cast to __cMP3Tags_SinkHelper; any other kind of object in the list
            // would throw InvalidCastException here.
            foreach (__cMP3Tags_SinkHelper sink in this.m_aEventSinkHelpers) {
                // Detaches one sink by its stored cookie; the list is not cleared afterwards.
                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
            }
        }
    }

    /// <summary>
    /// The flags mark this as a hidden, dual, non-extensible dispatch interface, so callers can
    /// reach it by vtable or by DispId through IDispatch.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.GuidAttribute("5A6FC625-4490-49E3-B4D5-8726DFC4BDB6")]
    [global::System.Runtime.InteropServices.ComImport()]
    public interface _cMP3Tags {

        /// <summary>
        /// These three SpecialName methods fill vtable slots ahead of Init, so Init, DeInit and the
        /// two properties sit at the positions the component's vtable uses; removing or reordering
        /// them shifts every later slot.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName]
        void _VtblGap7_482();

        [System.Runtime.CompilerServices.SpecialName]
        void _VtblGap490();

        [System.Runtime.CompilerServices.SpecialName]
        void _VtblGap493();
        
        /// <summary>
        /// sKey is optional and marshaled in and out as a BSTR by reference, so the component can
        /// write a new value back into the caller's variable; the int result is returned as it is.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        int Init([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.OutAttribute()] ref string sKey);
        
        /// <summary>
        /// Takes no arguments and returns an int from the component, which this code passes on
        /// without checking.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        int DeInit();

        /// <summary>
        /// Read-only; returns the component's ID3v1 object through its public coclass interface, so
        /// callers get the full cMP3ID3v1 member set.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        cMP3ID3v1 cID3v1 { get; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        cMP3ID3v2 cID3v2 { get; }
    }

    /// <summary>
    /// A ComImport class with ClassInterfaceType.None: it has no managed body, and each extern
    /// member below is sent to the COM object using the DispId it repeats from _cMP3ID3v1.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("4629CF92-83E3-420B-82EC-DC0B6B86B0E2")]
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class cMP3ID3v1Class : _cMP3ID3v1, cMP3ID3v1 {
        /// <summary>
        /// Takes no arguments and returns nothing; whatever it does with the fields set through the
        /// properties happens inside the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        public virtual extern void Update();

        /// <summary>
        /// A string property read and written through the component; the tag fields and Update
        /// belong to the same object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        public virtual extern string MP3File { get; set; }

        /// <summary>
        /// Genre is a byte, so only values 0 to 255 can be passed; the GenreName indexer takes the
        /// same byte type.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        public virtual extern byte Genre { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        public virtual extern string Artist { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        public virtual extern string Title { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        public virtual extern string Album { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        public virtual extern string Year { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        public virtual extern string Comment { get; set; }

        /// <summary>
        /// IndexerName makes this indexer appear as GenreName to other languages and to reflection;
        /// it is read-only and returns the BSTR the component gives back for the byte it is given.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [System.Runtime.CompilerServices.IndexerName("GenreName")]
        public virtual extern string this[[global::System.Runtime.InteropServices.InAttribute()] byte Genre] {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
    }

    /// <summary>
    /// Dual dispatch interface for the ID3v1 object; its GUID matches the cMP3ID3v1 coclass
    /// interface, and its member order and DispIds must match cMP3ID3v1Class.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.GuidAttribute("251290F4-1A5C-4DEB-9331-066D6F844F5E")]
    [global::System.Runtime.InteropServices.ComImport()]
    public interface _cMP3ID3v1 {
        
        /// <summary>
        /// Same DispId as cMP3ID3v1Class.Update; the ID3v2 Update uses a different one, so the two
        /// cannot be swapped.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        void Update();

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        string MP3File { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        byte Genre { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        string Artist { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        string Title { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        string Album { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        string Year { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        string Comment { get; set; }

        /// <summary>
        /// Indexer sharing DispId and name with the class member; C# reads it as tag[genre], and
        /// other languages see it as GenreName.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [System.Runtime.CompilerServices.IndexerName("GenreName")]
        string this[[global::System.Runtime.InteropServices.InAttribute()] byte Genre] {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
    }

    /// <summary>
    /// ComImport class for the ID3v2 object; its shared properties reuse the ID3v1 DispIds, and it
    /// adds frame and tag calls and more text fields.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("DCC31A16-36B4-4845-97C8-301A17538A54")]
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class cMP3ID3v2Class : _cMP3ID3v2, cMP3ID3v2 {
        /// <summary>
        /// Frame is passed as a VARIANT by reference, so any object or value can be given, and the
        /// component may replace the caller's variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809371)]
        public virtual extern void RemoveFrame([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.OutAttribute()] ref object Frame);

        /// <summary>
        /// A parameterized property getter, shown as an ordinary get_ method because C# cannot
        /// declare a named indexed property; callers pass a variable holding the frame and get an
        /// int count back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        public virtual extern int get_TagsInFrame([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.OutAttribute()] ref object Frame);

        /// <summary>
        /// Both arguments are BSTR strings sent by value; sFrame names the frame and sTag gives the
        /// text to add.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        public virtual extern void AddTag([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sFrame, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTag);

        /// <summary>
        /// Takes a frame name and an int index in the same form that AddTag takes its frame name;
        /// what an index outside the frame's range does is left to the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809373)]
        public virtual extern void RemoveTag([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sFrame, [global::System.Runtime.InteropServices.InAttribute()] int tagIndex);

        /// <summary>
        /// Same GenreName indexer as in the ID3v1 class, with the same DispId, so one byte gives
        /// the same kind of lookup on either object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [System.Runtime.CompilerServices.IndexerName("GenreName")]
        public virtual extern string this[[global::System.Runtime.InteropServices.InAttribute()] byte Genre] {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Its DispId differs from ID3v1's Update, so a late-bound call by id reaches the right
        /// method on each object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809374)]
        public virtual extern void Update();

        /// <summary>
        /// Shares its DispId with the ID3v1 MP3File, which lets late-bound code that calls by id
        /// use either object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        public virtual extern string MP3File { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        public virtual extern byte Genre { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        public virtual extern string Artist { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        public virtual extern string Title { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        public virtual extern string Album { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        public virtual extern string Year { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        public virtual extern string Comment { get; set; }

        /// <summary>
        /// From here on, the properties exist only on the ID3v2 object; each is a string read and
        /// written through the component.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        public virtual extern string OtherGenreName { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        public virtual extern string Track { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        public virtual extern string OriginalArtist { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        public virtual extern string Composer { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        public virtual extern string Copyright { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        public virtual extern string EncodedBy { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        public virtual extern string LinkTo { get; set; }
    }

    /// <summary>
    /// Dual dispatch interface for the ID3v2 object; members must stay in the same order and keep
    /// the same DispIds as cMP3ID3v2Class, because vtable calls depend on their position.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.GuidAttribute("4D003FE5-378D-44BF-BA39-C666E5BD9F55")]
    [global::System.Runtime.InteropServices.ComImport()]
    public interface _cMP3ID3v2 {
        
        /// <summary>
        /// Same VARIANT-by-reference signature as the class member, so callers through the
        /// interface also need a variable, not a literal.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809371)]
        void RemoveFrame([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.OutAttribute()] ref object Frame);
        
        /// <summary>
        /// The interface form of the TagsInFrame getter; SpecialName marks it as a property
        /// accessor, not a plain method.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        int get_TagsInFrame([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.OutAttribute()] ref object Frame);
        
        /// <summary>
        /// Same string pair as the class method; both strings are marshaled as BSTRs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        void AddTag([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sFrame, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTag);
        
        /// <summary>
        /// The frame name is a BSTR and the index is a plain int passed by value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809373)]
        void RemoveTag([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sFrame, [global::System.Runtime.InteropServices.InAttribute()] int tagIndex);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [System.Runtime.CompilerServices.IndexerName("GenreName")]
        string this[[global::System.Runtime.InteropServices.InAttribute()] byte Genre] {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Update's slot sits after the frame calls and the indexer here, matching the class's
        /// member order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809374)]
        void Update();

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        string MP3File { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        byte Genre { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        string Artist { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        string Title { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        string Album { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        string Year { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        string Comment { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        string OtherGenreName { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        string Track { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        string OriginalArtist { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        string Composer { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        string Copyright { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        string EncodedBy { get; set; }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        string LinkTo { get; set; }
    }

    /// <summary>
    /// FControl marks the type library type as a control; ComSourceInterfaces names __cMP3Tags as
    /// its event source, and the double null character ends that list of names.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
    [global::System.Runtime.InteropServices.GuidAttribute("51841840-7256-4BFF-B357-DA06F6A94407")]
    [global::System.Runtime.InteropServices.ComSourceInterfacesAttribute("MP3_TAGS_ACTIVEX.__cMP3Tags\0\0")]
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class cMP3TagsClass : _cMP3Tags, cMP3Tags, __cMP3Tags_Event {

        /// <summary>
        /// These mirror the three gap slots of _cMP3Tags, so the class's own member order lines up
        /// with the interface it implements.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void _VtblGap7_482();

        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void _VtblGap490();

        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void _VtblGap493();

        /// <summary>
        /// Forwarded to the component by the DispId shared with _cMP3Tags.Init; the key is passed
        /// by reference in both directions, and when it is omitted through the optional parameter a
        /// missing value is sent.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        public virtual extern int Init([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.OutAttribute()] ref string sKey);
        
        /// <summary>
        /// Forwarded like Init, and its int result is passed straight back to the caller.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        public virtual extern int DeInit();

        /// <summary>
        /// Each read asks the component for its ID3v1 object; this code keeps no copy on the
        /// managed side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        public virtual extern cMP3ID3v1 cID3v1 { get; }

        /// <summary>
        /// Works like cID3v1 but returns the ID3v2 object, so code can use both tag formats through
        /// one top-level instance.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        public virtual extern cMP3ID3v2 cID3v2 { get; }
    }
}
