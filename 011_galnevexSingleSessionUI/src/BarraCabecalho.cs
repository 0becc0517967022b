/*
 * A header bar of icon buttons for hide/show, help, dashboard, notifications, QR code, RGPD,
 * YouTube, logout and the apps menu. The constructor hides every button. Each one then appears
 * only when its callback property is assigned a non-null action, and the bool properties can
 * override that afterwards. Populate styles the buttons and sets their tooltips, passes the
 * current logout action to the apps menu, and places the caller's content in pnlContent. Each
 * click handler invokes its assigned callback if one is set. The hide button instead toggles its
 * own state and reports it through OnShowHide.
 */
using Gizmox.WebGUI.Common;
using System;
using System.Web;
using Gizmox.WebGUI.Common.Resources;
using MilaLia.Core.Shared;
using Gizmox.WebGUI.Forms;

namespace galnevex.SingleSession.UI
{
    public partial class BarraCabecalho : UserControl
    {
        public BarraCabecalho()
        {
            InitializeComponent();

            // Visibility is driven by the callback setters below, so every button starts hidden.
            Control[] controls = { this.btnHide, btnAjuda, btnDashboard, btNotificacoes, btnSair, btnQRcode, btnRGPD, pnlYoutube };
            foreach(var c in controls)
                c.Visible = false;

            if (!DesignMode)
            {
                // In non-design mode this registers an "open" client action on the link with its
                // Url and the target "_blank".
                this.lklblYoutube.RegisterClientAction("open", new string[] { this.lklblYoutube.Url, "_blank" });
            }
        }
        bool _hidden = false;
        /// <summary>
        /// Each setter stores the action and shows its button only when the action is not null, so
        /// assigning null hides the button again.
        /// </summary>
        public Action OnLogOut { get { return this._onLogOut; } set { this._onLogOut = value; this.btnSair.Visible = value != null; } }
        public Action OnHelp { get { return this._onHelp; } set { this._onHelp = value; this.btnAjuda.Visible = value != null; } }
        public Action OnDashboard { get { return this._onDashboard; } set { this._onDashboard = value; this.btnDashboard.Visible = value != null; } }
        public Action OnNotifications { get { return this._onNotifications; } set { this._onNotifications = value; this.btNotificacoes.Visible = value != null; } }
        public Action<bool> OnShowHide { get { return this._onShowHide; } set { this._onShowHide = value; this.btnHide.Visible = value != null; } }
        public Action OnQRcode { get { return this._onQRcode; } set { this._onQRcode = value; this.btnQRcode.Visible = value != null; } }
        public Action OnRGPD { get { return this._onRGPD; } set { this._onRGPD = value; this.btnRGPD.Visible = value != null; } }
        /// <summary>
        /// These write the same Visible flags as the callback setters, so whichever is set last
        /// wins.
        /// </summary>
        public bool DashboardVisible { get { return this.btnDashboard.Visible; } set { this.btnDashboard.Visible = value; } }
        public bool NotificacoesVisible { get { return this.btNotificacoes.Visible; } set { this.btNotificacoes.Visible = value; } }
        public bool RGPDVisible { get { return this.btnRGPD.Visible; } set { this.btnRGPD.Visible = value; } }
        public bool YouTubeVisible { get { return this.pnlYoutube.Visible; } set { this.pnlYoutube.Visible = value; } }

        Action _onLogOut;
        Action _onHelp;
        Action _onDashboard;
        Action _onNotifications;
        Action<bool> _onShowHide;
        Action _onQRcode;
        Action _onRGPD;

        /// <summary>
        /// Applies the bar icon style and a tooltip to a single control.
        /// </summary>
        private void SetButton(Control btn, string icon, string tooltip)
        {
            btn.SetBtnBarraPerfilStyle(icon);

            this.toolTip1.SetToolTip(btn, tooltip);
        }

        public void SetNotificacoesTooltip(string tooltip)
        {
            this.toolTip1.SetToolTip(this.btNotificacoes, tooltip);
        }

        /// <summary>
        /// OnLogOut must be assigned before this call, because the apps menu receives the value
        /// _onLogOut holds at this moment, and a later assignment does not reach it.
        /// </summary>
        public void Populate(AppItem currentApp, int idUtilizador, Control content, string urlInovarSIGE)
        {
            SetButton(this.btnHide, "down.png", "Ocultar cabeçalho");
            SetButton(this.btnAjuda, "helper.png", "Ajuda");
            SetButton(this.btnDashboard, "dashboard.png", "Ver dashboard");
            SetButton(this.btNotificacoes, "email.png", string.Empty);
            SetButton(this.btnSair, "sair.png", "Sair");
            SetButton(this.btnQRcode, "qrcode.png", "Autenticar com QR code");
            // The YouTube panel gets only the icon style here, since its tooltip is empty.
            SetButton(this.pnlYoutube, "youtube.png", string.Empty);

            toolTip1.SetToolTip(this.btnDashboard, "Ver dashboard");
            // The RGPD label gets no icon style, only this tooltip.
            toolTip1.SetToolTip(this.btnRGPD, "Visualizador RGPD");

            this.appsMenuButton1.Populate(currentApp, idUtilizador, this._onLogOut, urlInovarSIGE);

            // When content is null, pnlContent is simply left empty.
            if (content != null)
            {
                this.pnlContent.Controls.Add(content);
            }
        }

        /// <summary>
        /// _hidden starts as false, so the first click sets it to true. The icon then shows up.png,
        /// the tooltip reads "Mostrar cabeçalho", and OnShowHide receives true. A second click
        /// reverses all three.
        /// </summary>
        private void OnHideShow()
        {
            this._hidden = !this._hidden;

            if (this._hidden)
            {
                this.btnHide.BackgroundImage = MyResources.GetImage("up.png");
                this.toolTip1.SetToolTip(this.btnHide, "Mostrar cabeçalho");
            }
            else
            {
                this.btnHide.BackgroundImage = MyResources.GetImage("down.png");
                this.toolTip1.SetToolTip(this.btnHide, "Ocultar cabeçalho");
            }

            // The callback receives the new state after the icon has changed.
            if (this.OnShowHide != null)
                this.OnShowHide(this._hidden);
        }

        private void btnSair_Click(object sender, EventArgs e)
        {
            if (OnLogOut != null)
                OnLogOut();
        }

        private void btNotificacoes_Click(object sender, EventArgs e)
        {
            if (OnNotifications != null)
                OnNotifications();
        }

        private void btnDashboard_Click(object sender, EventArgs e)
        {
            if (OnDashboard != null)
                OnDashboard();
        }

        private void btnAjuda_Click(object sender, EventArgs e)
        {
            if (OnHelp != null)
                OnHelp();
        }

        private void btnHide_Click(object sender, EventArgs e)
        {
            OnHideShow();
        }

        private void btnQRcode_Click(object sender, EventArgs e)
        {
            if (OnQRcode != null)
                OnQRcode();
        }

        private void btnRGPD_Click(object sender, EventArgs e)
        {
            if (OnRGPD != null)
                OnRGPD();
        }
    }
}
