/*
 * A header-bar user control that joins the apps menu button with a logout button. Populate hands
 * its arguments on to the menu button and keeps the logout action, which the logout button's click
 * then invokes if it is set.
 */
using Gizmox.WebGUI.Common;
using System;
using MilaLia.Core.Shared;
using Gizmox.WebGUI.Forms;
using Gizmox.WebGUI.Common.Resources;

namespace galnevex.SingleSession.UI
{
    public partial class AppsMenuAndLogout : UserControl
    {
        public AppsMenuAndLogout()
        {
            InitializeComponent();

            // The logout icon style is applied only at run time, not in the designer.
            if (!DesignMode)
                this.btnSair.SetBtnBarraPerfilStyle("sair.png");
        }

        Action _logOutAction;

        /// <summary>
        /// Until this is called the logout button does nothing, because _logOutAction is still
        /// null.
        /// </summary>
        public void Populate(AppItem currentApp, int idUtilizador, Action logOutAction, string urlInovarSIGE)
        {
            this.appsMenuButton1.Populate(currentApp, idUtilizador, logOutAction, urlInovarSIGE);

            this._logOutAction = logOutAction;
        }

        private void btnSair_Click(object sender, EventArgs e)
        {
            if (_logOutAction != null)
                _logOutAction();
        }
    }
}
