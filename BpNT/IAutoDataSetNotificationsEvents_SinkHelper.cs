/*
 * Receives seventeen parameterless notifications through the IAutoDataSetNotificationsEvents
 * interface and forwards each one to a matching delegate field: eight After notifications, eight
 * Before notifications and OnNewRecord. Each notification method reads only its own field, so
 * handlers are attached or detached by assigning those public fields, with no registration call
 * and no required order. A field left null turns its notification into a no-op. The only other
 * state is an integer cookie that the class itself never reads.
 */
namespace BpNT
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ClassInterfaceType.None stops COM interop from building a class interface, so COM callers
    /// reach this object only through the interfaces it implements; FHidden marks the type as
    /// hidden in a type library.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class IAutoDataSetNotificationsEvents_SinkHelper : IAutoDataSetNotificationsEvents
    {
        
        /// <summary>
        /// Set to zero by the constructor and not touched again inside this class; because it is
        /// public, any code holding the instance can write it.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Each delegate field is public and mutable: assigning null detaches that notification,
        /// and combining delegates with += makes several handlers receive it.
        /// </summary>
        public IAutoDataSetNotificationsEvents_AfterCancelEventHandler m_AfterCancelDelegate;
        
        public IAutoDataSetNotificationsEvents_AfterCloseEventHandler m_AfterCloseDelegate;
        
        public IAutoDataSetNotificationsEvents_AfterDeleteEventHandler m_AfterDeleteDelegate;
        
        public IAutoDataSetNotificationsEvents_AfterEditEventHandler m_AfterEditDelegate;
        
        public IAutoDataSetNotificationsEvents_AfterInsertEventHandler m_AfterInsertDelegate;
        
        public IAutoDataSetNotificationsEvents_AfterOpenEventHandler m_AfterOpenDelegate;
        
        public IAutoDataSetNotificationsEvents_AfterPostEventHandler m_AfterPostDelegate;
        
        public IAutoDataSetNotificationsEvents_AfterScrollEventHandler m_AfterScrollDelegate;
        
        public IAutoDataSetNotificationsEvents_BeforeCancelEventHandler m_BeforeCancelDelegate;
        
        public IAutoDataSetNotificationsEvents_BeforeCloseEventHandler m_BeforeCloseDelegate;
        
        public IAutoDataSetNotificationsEvents_BeforeDeleteEventHandler m_BeforeDeleteDelegate;
        
        public IAutoDataSetNotificationsEvents_BeforeEditEventHandler m_BeforeEditDelegate;
        
        public IAutoDataSetNotificationsEvents_BeforeInsertEventHandler m_BeforeInsertDelegate;
        
        public IAutoDataSetNotificationsEvents_BeforeOpenEventHandler m_BeforeOpenDelegate;
        
        public IAutoDataSetNotificationsEvents_BeforePostEventHandler m_BeforePostDelegate;
        
        public IAutoDataSetNotificationsEvents_BeforeScrollEventHandler m_BeforeScrollDelegate;
        
        public IAutoDataSetNotificationsEvents_OnNewRecordEventHandler m_OnNewRecordDelegate;
        
        /// <summary>
        /// Internal, so only code in the same assembly can create a sink; it starts with the cookie
        /// at zero and every handler null, so all notifications are ignored until a field is
        /// assigned.
        /// </summary>
        internal IAutoDataSetNotificationsEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_AfterCancelDelegate = null;
            this.m_AfterCloseDelegate = null;
            this.m_AfterDeleteDelegate = null;
            this.m_AfterEditDelegate = null;
            this.m_AfterInsertDelegate = null;
            this.m_AfterOpenDelegate = null;
            this.m_AfterPostDelegate = null;
            this.m_AfterScrollDelegate = null;
            this.m_BeforeCancelDelegate = null;
            this.m_BeforeCloseDelegate = null;
            this.m_BeforeDeleteDelegate = null;
            this.m_BeforeEditDelegate = null;
            this.m_BeforeInsertDelegate = null;
            this.m_BeforeOpenDelegate = null;
            this.m_BeforePostDelegate = null;
            this.m_BeforeScrollDelegate = null;
            this.m_OnNewRecordDelegate = null;
        }
        
        /// <summary>
        /// Every notification below follows this pattern: check its field, invoke it with no
        /// arguments, and return. With a multicast delegate, each handler runs in list order; an
        /// exception from one handler skips the rest and propagates out to whoever raised the
        /// notification.
        /// </summary>
        public void AfterCancel()
        {
            // The null check is what lets an unset handler be skipped, since invoking a null
            // delegate throws NullReferenceException.
            if ((this.m_AfterCancelDelegate != null))
            {
                this.m_AfterCancelDelegate();
                return;
            }
        }
        
        public void AfterClose()
        {
            if ((this.m_AfterCloseDelegate != null))
            {
                this.m_AfterCloseDelegate();
                return;
            }
        }
        
        public void AfterDelete()
        {
            if ((this.m_AfterDeleteDelegate != null))
            {
                this.m_AfterDeleteDelegate();
                return;
            }
        }
        
        public void AfterEdit()
        {
            if ((this.m_AfterEditDelegate != null))
            {
                this.m_AfterEditDelegate();
                return;
            }
        }
        
        public void AfterInsert()
        {
            if ((this.m_AfterInsertDelegate != null))
            {
                this.m_AfterInsertDelegate();
                return;
            }
        }
        
        public void AfterOpen()
        {
            if ((this.m_AfterOpenDelegate != null))
            {
                this.m_AfterOpenDelegate();
                return;
            }
        }
        
        public void AfterPost()
        {
            if ((this.m_AfterPostDelegate != null))
            {
                this.m_AfterPostDelegate();
                return;
            }
        }
        
        public void AfterScroll()
        {
            if ((this.m_AfterScrollDelegate != null))
            {
                this.m_AfterScrollDelegate();
                return;
            }
        }
        
        /// <summary>
        /// Before notifications follow the same rule; they return void and take no arguments, so a
        /// handler here cannot pass a value back to the caller through this method.
        /// </summary>
        public void BeforeCancel()
        {
            if ((this.m_BeforeCancelDelegate != null))
            {
                this.m_BeforeCancelDelegate();
                return;
            }
        }
        
        public void BeforeClose()
        {
            if ((this.m_BeforeCloseDelegate != null))
            {
                this.m_BeforeCloseDelegate();
                return;
            }
        }
        
        public void BeforeDelete()
        {
            if ((this.m_BeforeDeleteDelegate != null))
            {
                this.m_BeforeDeleteDelegate();
                return;
            }
        }
        
        public void BeforeEdit()
        {
            if ((this.m_BeforeEditDelegate != null))
            {
                this.m_BeforeEditDelegate();
                return;
            }
        }
        
        public void BeforeInsert()
        {
            if ((this.m_BeforeInsertDelegate != null))
            {
                this.m_BeforeInsertDelegate();
                return;
            }
        }
        
        public void BeforeOpen()
        {
            if ((this.m_BeforeOpenDelegate != null))
            {
                this.m_BeforeOpenDelegate();
                return;
            }
        }
        
        public void BeforePost()
        {
            if ((this.m_BeforePostDelegate != null))
            {
                this.m_BeforePostDelegate();
                return;
            }
        }
        
        public void BeforeScroll()
        {
            if ((this.m_BeforeScrollDelegate != null))
            {
                this.m_BeforeScrollDelegate();
                return;
            }
        }
        
        /// <summary>
        /// The only notification outside the Before/After pairs, forwarded the same way through its
        /// own field.
        /// </summary>
        public void OnNewRecord()
        {
            if ((this.m_OnNewRecordDelegate != null))
            {
                this.m_OnNewRecordDelegate();
                return;
            }
        }
    }
}
