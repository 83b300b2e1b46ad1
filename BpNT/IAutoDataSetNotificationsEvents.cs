/*
 * Declares the dispatch-only event interface a dataset calls on a connected sink, with seventeen
 * parameterless notifications at DispIds 1 to 17. It also declares one void, parameterless
 * delegate type for each notification, so managed handlers can be typed to match each call.
 * Because the interface is IDispatch-only, the server reaches each method by its DispId, not by
 * its position.
 */
namespace BpNT
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The notifications a dataset sends to a connected sink (IAutoDataSetNotificationsEvents_SinkHelper).
    /// </summary>
    [ComImport, Guid("74A63069-AF2D-4F9D-B072-F8F81158E135"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IAutoDataSetNotificationsEvents
    {
        /// <summary>
        /// A changed DispId routes that notification to a different method or to none. Every method
        /// takes no arguments, so argument checking would not catch the mismatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        void AfterCancel();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        void AfterClose();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        void AfterDelete();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        void AfterEdit();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        void AfterInsert();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        void AfterOpen();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
        void AfterPost();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
        void AfterScroll();
        /// <summary>
        /// The Before notifications at DispIds 9 to 16 follow the same verb order as the After
        /// notifications at 1 to 8, so After n pairs with Before n+8. For example, AfterPost is 7
        /// and BeforePost is 15.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
        void BeforeCancel();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
        void BeforeClose();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        void BeforeDelete();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        void BeforeEdit();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        void BeforeInsert();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
        void BeforeOpen();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(15)]
        void BeforePost();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(16)]
        void BeforeScroll();
        /// <summary>
        /// OnNewRecord is the only notification outside the Before and After pairs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(17)]
        void OnNewRecord();
    }

    /// <summary>
    /// Each delegate matches its interface method exactly, taking no parameters and returning void,
    /// so a handler of that type fits the corresponding notification.
    /// </summary>
    public delegate void IAutoDataSetNotificationsEvents_AfterCancelEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_AfterCloseEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_AfterDeleteEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_AfterEditEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_AfterInsertEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_AfterOpenEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_AfterPostEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_AfterScrollEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_BeforeCancelEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_BeforeCloseEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_BeforeDeleteEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_BeforeEditEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_BeforeInsertEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_BeforeOpenEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_BeforePostEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_BeforeScrollEventHandler();
    public delegate void IAutoDataSetNotificationsEvents_OnNewRecordEventHandler();
}
