namespace EvveTro {
    
    
    /// <summary>
    /// Summary description for EvveTro.ItemRankByAllCustomerReport.rpt.
    /// </summary>
    [global::System.Drawing.ToolboxBitmapAttribute(typeof(global::CrystalDecisions.Shared.ExportOptions), "report.bmp")]
    public class CachedItemRankByAllCustomerReport : global::System.ComponentModel.Component, global::CrystalDecisions.ReportSource.ICachedReport {
        
        public CachedItemRankByAllCustomerReport() {
        }
        
        // <summary>
        // Indicates if the report should be cached (true) or loaded from the file (false).
        // </summary>
        public virtual bool IsCacheable {
            get {
                return true;
            }
			// Assignments are ignored, so caching stays on, whatever a caller sets.
			set {
				// Do nothing
			}
        }
        
        // <summary>
        // Indicates if the subreports should be shared using the same ISCDReportClientDocument
        // like the main report or if each subreport should get its own ISCDReportClientDocument.
        // </summary>
        public virtual bool ShareDBLogonInfo {
            get {
                // Each subreport gets its own client document rather than sharing the main
                // report's logon.
                return false;                
            }
            set {
				// Do nothing
			}
        }
        
        // <summary>
        // Specifies how long the report should be cached
        // </summary>
        public virtual global::System.TimeSpan CacheTimeOut {
            get {
                // The library's default cache lifetime is used; the empty setter means callers
                // cannot shorten or extend it per instance.
                return global::CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT;
            }
            set {
				// Do nothing
			}
        }
        
        // <summary>
        // Create an instance of the ReportDocument class
        // </summary>
        public virtual global::CrystalDecisions.CrystalReports.Engine.ReportDocument CreateReport() {
            // Each call builds a fresh report document, so the cache, not this wrapper, decides
            // when one is reused.
            ItemRankByAllCustomerReport rpt = new ItemRankByAllCustomerReport();
            // The component's site is passed on so the report is hosted in the same designer or
            // container as this wrapper.
            rpt.Site = Site;
            return rpt;
        }

        /// <summary>
        /// Allows user defined values to be used to identify the instance of the report.
        /// </summary>
        public virtual string GetCustomizedCacheKey(global::CrystalDecisions.Shared.RequestContext request)
        {
            // By default return a null to indicate that the request context should be
            // used to uniquely identify the report.
            return null;
        }
    }
}
