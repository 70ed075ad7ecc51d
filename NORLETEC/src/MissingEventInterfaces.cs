/*
 * Declares six member-less COM source interfaces, each tied to a coclass interface and its event
 * provider, and gives each of those six providers a Finalize that tears down its event connection.
 * Finalize holds the provider's own monitor while it walks the sink helpers, unadvises each one by
 * its stored cookie, releases the connection point and clears both fields. A later call then finds
 * the connection point null and does nothing.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;
    using System.Threading;

    // The source (event) interfaces that the event providers and coclasses of this folder name but
    // nobody declared. The providers (files __X_EventProvider.cs) subscribe
    // handlers through their public add_/remove_ methods; no caller reaches the events through these
    // interfaces, so they carry no members.

    [ComEventInterface(typeof(__CCompTypeHelper), typeof(__CCompTypeHelper_EventProvider)), ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface __CCompTypeHelper_Event
    {
    }

    /// <summary>
    /// ComEventInterface lists the coclass interface first and the provider class second.
    /// ComVisible(false) keeps the type out of what COM clients see, and FHidden marks it hidden in
    /// a type library. The four interfaces below follow the same pattern.
    /// </summary>
    [ComEventInterface(typeof(__CEmpEventGridHandler), typeof(__CEmpEventGridHandler_EventProvider)), ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface __CEmpEventGridHandler_Event
    {
    }

    [ComEventInterface(typeof(__CPYEmpAttPlanForm), typeof(__CPYEmpAttPlanForm_EventProvider)), ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface __CPYEmpAttPlanForm_Event
    {
    }

    [ComEventInterface(typeof(__CPYEmpAttRecForm), typeof(__CPYEmpAttRecForm_EventProvider)), ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface __CPYEmpAttRecForm_Event
    {
    }

    [ComEventInterface(typeof(__CPYEmpConGridHandler), typeof(__CPYEmpConGridHandler_EventProvider)), ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface __CPYEmpConGridHandler_Event
    {
    }

    [ComEventInterface(typeof(__CPYEmpEFTBankForm), typeof(__CPYEmpEFTBankForm_EventProvider)), ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface __CPYEmpEFTBankForm_Event
    {
    }

    // The Finalize that each provider's Dispose calls ("declared elsewhere in this partial class"):
    // it unadvises every sink still connected and releases the connection point.

    internal sealed partial class __CCompTypeHelper_EventProvider
    {
        /// <summary>
        /// Unadvise goes through the connection point, so it runs before the release, and the
        /// fields are cleared last.
        /// </summary>
        private void Finalize()
        {
            // The lock is on the provider object itself, so this teardown cannot interleave with
            // other code that takes the same monitor. The finally block releases the lock even
            // when a COM call throws.
            Monitor.Enter(this);
            // Any exception raised inside is swallowed. A failing Unadvise therefore ends the loop
            // early, the connection point is neither released nor cleared, and the caller sees no
            // error.
            try
            {
                // When the connection point is null the whole body is skipped, so a second call
                // does not repeat any Unadvise.
                if (m_ConnectionPoint != null)
                {
                    // IConnectionPoint.Unadvise takes the cookie that Advise handed out. Each sink
                    // helper keeps its own cookie in m_dwCookie, so this loop disconnects every
                    // listed sink one by one.
                    foreach (__CCompTypeHelper_SinkHelper sink in m_aEventSinkHelpers)
                        m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                    // The release comes only after the loop, because every Unadvise call above
                    // goes through this same connection point.
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                    // Nulling these fields drops the references to the released wrapper and to the
                    // sink list. It is also what makes the null check above skip the body on any
                    // later call.
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __CEmpEventGridHandler_EventProvider
    {
        /// <summary>
        /// This is the same teardown as __CCompTypeHelper_EventProvider.Finalize, here over
        /// __CEmpEventGridHandler_SinkHelper cookies and under this provider's own lock.
        /// </summary>
        private void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    foreach (__CEmpEventGridHandler_SinkHelper sink in m_aEventSinkHelpers)
                        m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __CPYEmpAttPlanForm_EventProvider
    {
        /// <summary>
        /// This is the same teardown, over __CPYEmpAttPlanForm_SinkHelper cookies.
        /// </summary>
        private void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    foreach (__CPYEmpAttPlanForm_SinkHelper sink in m_aEventSinkHelpers)
                        m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __CPYEmpAttRecForm_EventProvider
    {
        /// <summary>
        /// This is the same teardown, over __CPYEmpAttRecForm_SinkHelper cookies.
        /// </summary>
        private void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    foreach (__CPYEmpAttRecForm_SinkHelper sink in m_aEventSinkHelpers)
                        m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __CPYEmpConGridHandler_EventProvider
    {
        /// <summary>
        /// This is the same teardown, over __CPYEmpConGridHandler_SinkHelper cookies.
        /// </summary>
        private void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    foreach (__CPYEmpConGridHandler_SinkHelper sink in m_aEventSinkHelpers)
                        m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __CPYEmpEFTBankForm_EventProvider
    {
        /// <summary>
        /// This is the same teardown, over __CPYEmpEFTBankForm_SinkHelper cookies, with the same
        /// swallowing of errors.
        /// </summary>
        private void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    foreach (__CPYEmpEFTBankForm_SinkHelper sink in m_aEventSinkHelpers)
                        m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }
}
