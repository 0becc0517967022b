/*
 * A 25x25 panel that acts as the application-switch button. Populate gives it a tooltip and a menu
 * icon, then passes the panel to a SingleSessionManager, which handles its clicks. Disposing the
 * panel also disposes that manager.
 */
using System;
using System.Drawing;
using Gizmox.WebGUI.Common.Resources;
using Gizmox.WebGUI.Forms;
using MilaLia.Core;
using MilaLia.Core.Shared;
namespace galnevex.SingleSession.UI
{
    public class AppsMenuButton : Gizmox.WebGUI.Forms.Panel
    {
        private SingleSessionManager _manager;
        #region Form Controls
        private Gizmox.WebGUI.Forms.ToolTip toolTip1;
        private System.ComponentModel.IContainer components = null;
        #endregion
        public AppsMenuButton()
        {
            InitializeComponent();
        }
        /// <summary>
        /// Call this before the button is used. The manager it creates subscribes to this panel's
        /// Click event, so the panel does nothing on click until then.
        /// </summary>
        public void Populate(AppItem currentApp, int idUtilizador, Action logOut, string urlInovarSIGE)
        {
            this.toolTip1.SetToolTip(this, "Alternar entre aplicações Inovar");
            this.SetBtnBarraPerfilStyle("menuIcon.png");
            _manager = new SingleSessionManager(this, currentApp, idUtilizador, logOut, urlInovarSIGE);
        }
        #region Generated Code
        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                if (components != null)
                    components.Dispose();
                if (_manager != null)
                    _manager.Dispose();
            }
            base.Dispose(disposing);
        }
        #region Windows Form Designer generated code
        private void InitializeComponent()
        {
            this.toolTip1 = new Gizmox.WebGUI.Forms.ToolTip();
            this.SuspendLayout();
            // 
            // AppsMenuButton
            // 
            this.Size = new System.Drawing.Size(25, 25);
            this.Text = "ucButton";
            this.ResumeLayout(false);
        }
        #endregion
        #endregion
    }
}
