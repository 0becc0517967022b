/*
 * One row of the application selector. Normally it shows an icon and a label, and clicking either
 * runs the given callback. For one specific display text, it instead shows a single image link
 * that opens the given URL in a new browser tab.
 */
using System;
using System.Drawing;
using Gizmox.WebGUI.Common.Resources;
using Gizmox.WebGUI.Forms;
namespace galnevex.SingleSession.UI
{
    public class ucApp : UserControl
    {

        private Action _onClick;

        #region Form Controls
        private Panel pnlImage;
        private Label lblName;
        private LinkLabel lnkLSIGE;
        private System.ComponentModel.IContainer components = null;
        #endregion
        public ucApp()
        {
            InitializeComponent();
        }
        /// <summary>
        /// In the link branch the callback is never stored, the link text is cleared, and the image
        /// is stretched over the link. In the other branch the link is hidden and sent behind the
        /// icon and label.
        /// </summary>
        public ucApp(AssemblyResourceHandle img, string text, System.Action onClick, string urlInovarSige) : this()
        {
            if (text == "InovarSIGE")
            {
                lnkLSIGE.Url = urlInovarSige;  
                lnkLSIGE.RegisterClientAction("open", new[] { lnkLSIGE.Url, "_blank" });
                lnkLSIGE.Visible = true;
                lnkLSIGE.Text = "";
                pnlImage.Visible = false;
                lblName.Visible = false;
                lnkLSIGE.BackgroundImage = img;
                lnkLSIGE.BackgroundImageLayout = ImageLayout.Stretch;
            }
            else
            {
                lnkLSIGE.Visible = false;
                lnkLSIGE.SendToBack();
                pnlImage.BackgroundImage = img;
                pnlImage.BackgroundImageLayout = ImageLayout.Center;
                pnlImage.Cursor = Cursors.Hand;
                lblName.Cursor = Cursors.Hand;
                lblName.Text = text;
                _onClick = onClick;
            }
        }
        /// <summary>
        /// A null callback is ignored, which is always the case for the link row.
        /// </summary>
        private void InvokeAction()
        {
            if (_onClick != null)
                _onClick();
        }
        private void lblName_Click(object sender, EventArgs e)
        {
            InvokeAction();
        }
        private void pnlImage_Click(object sender, EventArgs e)
        {
            InvokeAction();
        }
        #region Generated Code
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
        #region Windows Form Designer generated code
        private void InitializeComponent()
        {
            this.pnlImage = new Gizmox.WebGUI.Forms.Panel();
            this.lblName = new Gizmox.WebGUI.Forms.Label();
            this.lnkLSIGE = new Gizmox.WebGUI.Forms.LinkLabel();
            this.SuspendLayout();
            // 
            // pnlImage
            // 
            this.pnlImage.Location = new System.Drawing.Point(4, 4);
            this.pnlImage.Name = "pnlImage";
            this.pnlImage.Size = new System.Drawing.Size(30, 30);
            this.pnlImage.TabIndex = 0;
            this.pnlImage.Click += new System.EventHandler(this.pnlImage_Click);
            // 
            // lblName
            // 
            this.lblName.Anchor = ((Gizmox.WebGUI.Forms.AnchorStyles)(((Gizmox.WebGUI.Forms.AnchorStyles.Top | Gizmox.WebGUI.Forms.AnchorStyles.Left) | Gizmox.WebGUI.Forms.AnchorStyles.Right)));
            this.lblName.Font = new System.Drawing.Font("Tahoma", 11F);
            this.lblName.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblName.Location = new System.Drawing.Point(40, 9);
            this.lblName.Name = "lblName";
            this.lblName.Size = new System.Drawing.Size(232, 20);
            this.lblName.TabIndex = 1;
            this.lblName.Text = "label1";
            this.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.lblName.Click += new System.EventHandler(this.lblName_Click);
            // 
            // lnkLSIGE
            // 
            this.lnkLSIGE.ClientMode = false;
            this.lnkLSIGE.Cursor = Gizmox.WebGUI.Forms.Cursors.Hand;
            this.lnkLSIGE.LinkColor = System.Drawing.Color.Transparent;
            this.lnkLSIGE.Location = new System.Drawing.Point(1, 6);
            this.lnkLSIGE.Name = "lnkLSIGE";
            this.lnkLSIGE.Size = new System.Drawing.Size(271, 28);
            this.lnkLSIGE.TabIndex = 2;
            this.lnkLSIGE.TabStop = true;
            this.lnkLSIGE.Text = "linklabel";
            // 
            // ucApp
            // 
            this.Controls.Add(this.lnkLSIGE);
            this.Controls.Add(this.lblName);
            this.Controls.Add(this.pnlImage);
            this.Size = new System.Drawing.Size(278, 38);
            this.ResumeLayout(false);

        }
        #endregion
        #endregion
    }
}
