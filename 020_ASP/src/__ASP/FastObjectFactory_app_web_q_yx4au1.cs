/*
 * Static methods that each return a new instance of one page class, typed as object.
 */
namespace __ASP {
    
    
    /// <summary>
    ///FastObjectFactory_app_web_q_yx4au1
    ///</summary>
    internal class FastObjectFactory_app_web_q_yx4au1 {
        
        /// <summary>
        /// The private constructor stops instances of this holder class from being created.
        /// </summary>
        private FastObjectFactory_app_web_q_yx4au1() {
        }

		private static object Create_ASP_neatupload_progress_aspx()
		{
			return new global::ASP.neatupload_progress_aspx();
		}

		private static object Create_ASP_neatupload_smoothprogress_aspx()
		{
			return new global::ASP.neatupload_smoothprogress_aspx();
		}
		
        private static object Create_ASP_neatupload_error413_aspx() {
            return new global::ASP.neatupload_error413_aspx();
        }
    }
}
