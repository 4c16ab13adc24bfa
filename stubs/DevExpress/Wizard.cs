// Stand-in for DevExpress.XtraWizard (DevExpress is not available here): pages shown one at a
// time with Back, Next, Finish and Cancel buttons; NextClick may stop the move with Handled.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.XtraWizard
{
    public class BaseWizardPage : Panel
    {
        public BaseWizardPage() { Dock = DockStyle.Fill; }
    }
    public class WelcomeWizardPage : BaseWizardPage { public string IntroductionText { get; set; } }
    public class WizardPage : BaseWizardPage { public string DescriptionText { get; set; } }
    public class CompletionWizardPage : BaseWizardPage { public string FinishText { get; set; } }

    public class WizardCommandButtonClickEventArgs : EventArgs
    {
        public WizardCommandButtonClickEventArgs(BaseWizardPage page) { Page = page; }
        public BaseWizardPage Page { get; }
        public bool Handled { get; set; }
    }
    public delegate void WizardCommandButtonClickEventHandler(object sender, WizardCommandButtonClickEventArgs e);

    public class WizardPageCollection : List<BaseWizardPage>
    {
        public void AddRange(BaseWizardPage[] pages) { base.AddRange(pages); }
    }

    public class WizardControl : Control, ISupportInitialize
    {
        private readonly Panel header = new Panel { Dock = DockStyle.Top, Height = 48 };
        private readonly Label title = new Label { Dock = DockStyle.Fill, Font = new Font(FontFamily.GenericSansSerif, 12f, FontStyle.Bold), Padding = new Padding(8, 4, 8, 0) };
        private readonly Label description = new Label { Dock = DockStyle.Bottom, Height = 18, Padding = new Padding(16, 0, 8, 0) };
        private readonly FlowLayoutPanel buttons = new FlowLayoutPanel { Dock = DockStyle.Bottom, Height = 36, FlowDirection = FlowDirection.RightToLeft };
        private readonly Button btnCancel = new Button { Text = "Cancel" }, btnNext = new Button { Text = "Next >" }, btnBack = new Button { Text = "< Back" };
        private int selected = -1;

        public event WizardCommandButtonClickEventHandler NextClick, PrevClick;
        public event CancelEventHandler CancelClick, FinishClick;
        public event EventHandler SelectedPageChanged;

        public WizardControl()
        {
            header.Controls.Add(title);
            header.Controls.Add(description);
            buttons.Controls.AddRange(new Control[] { btnCancel, btnNext, btnBack });
            btnNext.Click += (s, e) => Next();
            btnBack.Click += (s, e) => Back();
            btnCancel.Click += (s, e) => { var c = new CancelEventArgs(); CancelClick?.Invoke(this, c); if (!c.Cancel) FindForm()?.Close(); };
        }

        public WizardPageCollection Pages { get; } = new WizardPageCollection();

        public BaseWizardPage SelectedPage
        {
            get { return selected >= 0 ? Pages[selected] : null; }
            set { ShowPage(Pages.IndexOf(value)); }
        }

        public void BeginInit() { }
        /// <summary>
        /// BeginInit does nothing here, and the header and buttons are added and the first page
        /// shown only in EndInit, so a WizardControl built in code without EndInit shows neither; a
        /// DevExpress WizardControl does not need the ISupportInitialize calls.
        /// </summary>
        public void EndInit()
        {
            Controls.Add(buttons);
            Controls.Add(header);
            if (selected < 0 && Pages.Count > 0) ShowPage(0);
        }

        private void ShowPage(int index)
        {
            if (index < 0 || index >= Pages.Count) return;
            selected = index;
            for (int i = 0; i < Pages.Count; i++) Pages[i].Visible = i == index;
            Pages[index].BringToFront();
            var page = Pages[index];
            title.Text = page.Text;
            description.Text = (page as WizardPage)?.DescriptionText ?? (page as WelcomeWizardPage)?.IntroductionText ?? (page as CompletionWizardPage)?.FinishText;
            btnBack.Enabled = index > 0;
            btnNext.Text = index == Pages.Count - 1 ? "Finish" : "Next >";
            SelectedPageChanged?.Invoke(this, EventArgs.Empty);
        }

        /// <summary>The Next button: NextClick first; unless it is handled, the next page (Finish on the last).</summary>
        public void Next()
        {
            if (selected == Pages.Count - 1)
            {
                var c = new CancelEventArgs();
                FinishClick?.Invoke(this, c);
                if (!c.Cancel) FindForm()?.Close();
                return;
            }
            var e = new WizardCommandButtonClickEventArgs(SelectedPage);
            NextClick?.Invoke(this, e);
            if (!e.Handled) ShowPage(selected + 1);
        }

        public void Back()
        {
            var e = new WizardCommandButtonClickEventArgs(SelectedPage);
            PrevClick?.Invoke(this, e);
            if (!e.Handled) ShowPage(selected - 1);
        }
    }
}
