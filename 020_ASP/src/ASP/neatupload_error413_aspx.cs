/*
 * Serves a fixed HTML page with the title and heading "Upload Too Large" that tells the user to go
 * back and try a smaller upload. The first construction loads a string resource and a file
 * dependency list into static fields, and every later instance reuses them. FrameworkInitialize
 * then passes both to the page and builds the control tree. That tree is literal markup around a
 * head control, which in turn holds a title control.
 */
namespace ASP {
    
    
    /// <summary>
    ///neatupload_error413_aspx
    ///</summary>
    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public class neatupload_error413_aspx : global::PrecompiledPage, System.Web.IHttpHandler {
        
        private static bool @__initialized;
        
        private static object @__stringResource;
        
        private static object @__fileDependencies;
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public neatupload_error413_aspx() {
            string[] dependencies;
            this.AppRelativeVirtualPath = "~/NeatUpload/Error413.aspx";
            // The flag is set only after both static values are stored, so later constructions
            // skip this block and reuse them.
            if ((global::ASP.neatupload_error413_aspx.@__initialized == false)) {
                global::ASP.neatupload_error413_aspx.@__stringResource = this.ReadStringResource();
                dependencies = new string[1];
                dependencies[0] = "~/NeatUpload/Error413.aspx";
                global::ASP.neatupload_error413_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                global::ASP.neatupload_error413_aspx.@__initialized = true;
            }
            // The script time-out is given in seconds and is set again for each new instance.
            this.Server.ScriptTimeout = 30000000;
        }

		protected System.Web.Profile.DefaultProfile Profile
		{
			get { return ((System.Web.Profile.DefaultProfile)(this.Context.Profile)); }
		}

		/// <summary>
		/// Returning false turns off the automatic binding of Page_-named handler methods to page
		/// events.
		/// </summary>
		protected override bool SupportAutoEvents
		{
			get { return false; }
		}


		protected ASP.global_asax ApplicationInstance
		{
			get { return ((ASP.global_asax) this.Context.ApplicationInstance); }
		}

		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlTitle @__BuildControl__control3() {
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("Upload Too Large"));
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlHead @__BuildControl__control2() {
            System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            // "Head" is passed as the head control's ID.
            @__ctrl = new System.Web.UI.HtmlControls.HtmlHead("Head");
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control3();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // The title becomes the head's only child, so the head renders just the title text.
            @__parser.AddParsedSubObject(@__ctrl1);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(global::ASP.neatupload_error413_aspx @__ctrl) {
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // These settings are applied to the page before any child control is added.
            @__ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always;
            @__ctrl.MaintainScrollPositionOnPostBack = true;
            // Culture is initialized before any markup or controls are parsed into the page.
            this.InitializeCulture();
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\n<Html>\n\t"));
            System.Web.UI.HtmlControls.HtmlHead @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control2();
            // The head sits between the opening Html literal and the body literal, so the markup
            // renders in document order.
            @__parser.AddParsedSubObject(@__ctrl1);
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\n\t<Body>\n\t\t<h1>Upload Too Large</h1>\n\t\t<p>\n\t\tYou are attempting an upload which is" +
                    " too large.  \n\t\tPlease use your browser\'s Back button to go back and try a s" +
                    "maller upload.\n\t\t</p>\n\t</Body>\n</Html>\n"));
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            // The resource read once in the constructor is attached here, at offset 0, before the
            // tree is built.
            this.SetStringResourcePointer(global::ASP.neatupload_error413_aspx.@__stringResource, 0);
            this.@__BuildControlTree(this);
            // Dependencies are added after the tree is built and reuse the shared list from the
            // first construction.
            this.AddWrappedFileDependencies(global::ASP.neatupload_error413_aspx.@__fileDependencies);
        }

		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		public override int GetTypeHashCode()
		{
			// Returns a constant, so every instance reports the same type hash.
			return 1238305174;
		}
		
		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		public override void ProcessRequest(global::System.Web.HttpContext context)
		{
			base.ProcessRequest(context);
		}
    }
}
