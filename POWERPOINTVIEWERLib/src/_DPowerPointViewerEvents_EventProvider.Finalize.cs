namespace POWERPOINTVIEWERLib
{
    using System.Runtime.InteropServices;
    internal sealed partial class _DPowerPointViewerEvents_EventProvider
    {
        /// <summary>
        /// Unadvises every sink from the connection point and releases it; Dispose calls it. Init
        /// may not have run, so both fields can still be null.
        /// </summary>
#pragma warning disable CS0465
        private void Finalize()
#pragma warning restore CS0465
        {
            if (this.m_ConnectionPoint == null)
                return;
            if (this.m_aEventSinkHelpers != null)
            {
                foreach (_DPowerPointViewerEvents_SinkHelper sink in this.m_aEventSinkHelpers)
                    this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                this.m_aEventSinkHelpers.Clear();
            }
            Marshal.ReleaseComObject(this.m_ConnectionPoint);
            this.m_ConnectionPoint = null;
        }
    }
}
