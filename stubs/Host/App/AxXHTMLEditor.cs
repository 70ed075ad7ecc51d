// Stand-in for the HTML editor ActiveX control that the e-mail template form hosts: a plain text
// box that holds the template's HTML source.
using System.ComponentModel;
using System.Windows.Forms;

namespace AxXStandard
{
    public class AxXHTMLEditor : UserControl, ISupportInitialize
    {
        readonly TextBox text = new TextBox { Multiline = true, Dock = DockStyle.Fill, ScrollBars = ScrollBars.Both, AcceptsReturn = true, AcceptsTab = true };

        public AxXHTMLEditor() { Controls.Add(text); }

        // The HTML text of the message body.
        [DefaultValue("")]
        public string Value { get => text.Text; set => text.Text = value; }

        // The toolbar layouts the control offers; the plain text box shows no toolbar.
        public string ToolbarWysiwyg { get; set; }
        public string ToolbarSource { get; set; }

        // The control's saved state from the form's resources; nothing of it is used here.
        [Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public AxHost.State OcxState { get; set; }

        public void BeginInit() { }
        public void EndInit() { }

        protected override void OnGotFocus(System.EventArgs e) { base.OnGotFocus(e); text.Focus(); }
    }
}
