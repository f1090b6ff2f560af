namespace AxOWC10 {

    /// <summary>
    /// Shows the chart component in a Windows Forms control. It is a plain control rather than an
    /// AxHost, so that it also works where ActiveX controls cannot be hosted: it creates the
    /// component by its ProgId, forwards the members below to it late-bound, and paints the
    /// picture that the component exports at the control's size.
    /// </summary>
    [System.ComponentModel.DesignTimeVisibleAttribute(true)]
    public class AxChartSpace : System.Windows.Forms.Control, System.ComponentModel.ISupportInitialize {

        /// <summary>
        /// The component, created in the constructor by its ProgId.
        /// </summary>
        private object ocx;

        /// <summary>
        /// Kept on the wrapper side only: the component is given no data source here.
        /// </summary>
        private msdatasrc.DataSource axDataSource;

        /// <summary>
        /// The persisted state the designer loads from the form's resources. It is kept as it is;
        /// the component starts from its defaults.
        /// </summary>
        private System.Windows.Forms.AxHost.State ocxState;

        public AxChartSpace() {
            this.ocx = Microsoft.VisualBasic.Interaction.CreateObject("OWC10.ChartSpace");
            this.SetStyle(System.Windows.Forms.ControlStyles.ResizeRedraw | System.Windows.Forms.ControlStyles.OptimizedDoubleBuffer, true);
        }

        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual msdatasrc.DataSource DataSource {
            get {
                return this.axDataSource;
            }
            set {
                this.axDataSource = value;
            }
        }

        [System.ComponentModel.BrowsableAttribute(false)]
        public System.Windows.Forms.AxHost.State OcxState {
            get {
                return this.ocxState;
            }
            set {
                this.ocxState = value;
            }
        }

        /// <summary>
        /// The component's chart collection, to be used late-bound (Add, and Item as the default
        /// member).
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BrowsableAttribute(false)]
        public virtual object Charts {
            get {
                return Microsoft.VisualBasic.Interaction.CallByName(this.ocx, "Charts", Microsoft.VisualBasic.CallType.Get);
            }
        }

        /// <summary>
        /// The component's constants object, read late-bound (e.g. chDataLiteral).
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BrowsableAttribute(false)]
        public virtual object Constants {
            get {
                return Microsoft.VisualBasic.Interaction.CallByName(this.ocx, "Constants", Microsoft.VisualBasic.CallType.Get);
            }
        }

        public virtual void Clear() {
            Microsoft.VisualBasic.Interaction.CallByName(this.ocx, "Clear", Microsoft.VisualBasic.CallType.Method);
        }

        public virtual void ExportPicture(string filename, string filterName, int width, int height) {
            Microsoft.VisualBasic.Interaction.CallByName(this.ocx, "ExportPicture", Microsoft.VisualBasic.CallType.Method, filename, filterName, width, height);
        }

        /// <summary>
        /// Paints the chart as the component exports it, through a temporary file.
        /// </summary>
        protected override void OnPaint(System.Windows.Forms.PaintEventArgs e) {
            base.OnPaint(e);
            string file = System.IO.Path.GetTempFileName();
            try {
                this.ExportPicture(file, "gif", this.ClientSize.Width, this.ClientSize.Height);
                using (System.IO.MemoryStream stream = new System.IO.MemoryStream(System.IO.File.ReadAllBytes(file)))
                using (System.Drawing.Image picture = System.Drawing.Image.FromStream(stream)) {
                    e.Graphics.DrawImage(picture, 0, 0, picture.Width, picture.Height);
                }
            }
            finally {
                System.IO.File.Delete(file);
            }
        }

        void System.ComponentModel.ISupportInitialize.BeginInit() {
        }

        void System.ComponentModel.ISupportInitialize.EndInit() {
        }
    }
}
