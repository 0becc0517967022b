namespace galnevex.SingleSession.UI
{
    partial class AppsMenuAndLogout
    {
        /// <summary> 
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary> 
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Component Designer generated code

        /// <summary> 
        /// Required method for Designer support - do not modify 
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(AppsMenuAndLogout));
            this.appsMenuButton1 = new galnevex.SingleSession.UI.AppsMenuButton();
            this.btnSair = new Gizmox.WebGUI.Forms.Button();
            this.SuspendLayout();
            //
            // appsMenuButton1
            //
            this.appsMenuButton1.Anchor = ((Gizmox.WebGUI.Forms.AnchorStyles)((Gizmox.WebGUI.Forms.AnchorStyles.Top | Gizmox.WebGUI.Forms.AnchorStyles.Bottom | Gizmox.WebGUI.Forms.AnchorStyles.Left)));
            this.appsMenuButton1.BackColor = System.Drawing.Color.Transparent;
            this.appsMenuButton1.Location = new System.Drawing.Point(0, 0);
            this.appsMenuButton1.Name = "appsMenuButton1";
            this.appsMenuButton1.Size = new System.Drawing.Size(20, 20);
            this.appsMenuButton1.TabIndex = 1;
            //
            // btnSair
            //
            this.btnSair.Anchor = ((Gizmox.WebGUI.Forms.AnchorStyles)(((Gizmox.WebGUI.Forms.AnchorStyles.Top | Gizmox.WebGUI.Forms.AnchorStyles.Bottom) 
            | Gizmox.WebGUI.Forms.AnchorStyles.Right)));
            this.btnSair.Location = new System.Drawing.Point(82, 0);
            this.btnSair.Name = "btnSair";
            this.btnSair.Size = new System.Drawing.Size(100, 20);
            this.btnSair.TabIndex = 2;
            this.btnSair.Click += new System.EventHandler(this.btnSair_Click);
            //
            // AppsMenuAndLogout
            //
            this.Controls.Add(this.btnSair);
            this.Controls.Add(this.appsMenuButton1);
            this.Size = new System.Drawing.Size(187, 20);
            this.Text = "AppsMenuWithLogout";
            this.ResumeLayout(false);

        }
        #endregion

        private AppsMenuButton appsMenuButton1;
        private Gizmox.WebGUI.Forms.Button btnSair;
    }
}
