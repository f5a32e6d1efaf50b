// Stand-in for Telerik's WinForms ReportViewer: a plain view of a report, with no pages. RefreshReport lays out the
// report's sections from the top (page header, report header, group headers, the detail once a row, the visible group
// footers, report footer, page footer), each text box as a label at its place, styled by the report's style sheet.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Telerik.Reporting;
using Telerik.Reporting.Drawing;

namespace Telerik.ReportViewer.WinForms
{
    public class ReportViewer : Panel
    {
        public ReportViewer() { AutoScroll = true; BackColor = System.Drawing.Color.White; }

        public Report Report { get; set; }

        public void RefreshReport()
        {
            SuspendLayout();
            foreach (Control gammel in Controls.Cast<Control>().ToList()) { gammel.Dispose(); }
            if (Report != null)
            {
                int y = Report.PageSettings.Margins.Top.Pixels;
                try
                {
                    IList<object> rader = Report.HentRader();
                    var seksjoner = Report.Items.OfType<ReportSectionBase>().ToList();
                    foreach (ReportSectionBase seksjon in seksjoner.OfType<PageHeaderSection>().Concat<ReportSectionBase>(seksjoner.OfType<ReportHeaderSection>())
                        .Concat(Report.Groups.Select(g => g.GroupHeader)).Where(s => s != null)) { y = VisSeksjon(seksjon, null, y); }
                    DetailSection detalj = seksjoner.OfType<DetailSection>().FirstOrDefault();
                    foreach (object rad in rader) { y = VisSeksjon(detalj, rad, y); }
                    foreach (ReportSectionBase seksjon in Report.Groups.Select(g => (ReportSectionBase)g.GroupFooter).Concat(seksjoner.OfType<ReportFooterSection>())
                        .Concat(seksjoner.OfType<PageFooterSection>()).Where(s => s != null && s.Style.Visible)) { y = VisSeksjon(seksjon, null, y); }
                }
                catch (Exception feil)
                {
                    Exception indre = feil is System.Reflection.TargetInvocationException ? feil.InnerException : feil;
                    Controls.Add(new Label { Text = "An error has occurred while processing Report '" + Report.Name + "': " + indre.Message, ForeColor = System.Drawing.Color.Red,
                        Location = new Point(Report.PageSettings.Margins.Left.Pixels, y), AutoSize = true });
                }
            }
            ResumeLayout();
        }

        private int VisSeksjon(ReportSectionBase seksjon, object rad, int y)
        {
            if (seksjon == null) { return y; }
            int venstre = Report.PageSettings.Margins.Left.Pixels - AutoScrollPosition.X;
            foreach (Reporting.TextBox boks in seksjon.Items.OfType<Reporting.TextBox>())
            {
                var etikett = new Label
                {
                    Text = Report.Tekst(boks, rad),
                    Location = new Point(venstre + boks.Location.X.Pixels, y + boks.Location.Y.Pixels + AutoScrollPosition.Y),
                    Size = new System.Drawing.Size(boks.Size.Width.Pixels, boks.Size.Height.Pixels),
                    TextAlign = boks.Style.TextAlign == HorizontalAlign.Right ? ContentAlignment.MiddleRight : boks.Style.TextAlign == HorizontalAlign.Center ? ContentAlignment.MiddleCenter : ContentAlignment.MiddleLeft,
                };
                Style regel = Report.StyleSheet.Where(r => r.Selectors.OfType<StyleSelector>().Any(s => s.StyleName == boks.StyleName)).Select(r => r.Style).FirstOrDefault() ?? new Style();
                etikett.BackColor = !boks.Style.BackgroundColor.IsEmpty ? boks.Style.BackgroundColor : !regel.BackgroundColor.IsEmpty ? regel.BackgroundColor : BackColor;
                etikett.ForeColor = !boks.Style.Color.IsEmpty ? boks.Style.Color : !regel.Color.IsEmpty ? regel.Color : System.Drawing.Color.Black;
                float punkter = boks.Style.Font.Size.Value > 0 ? boks.Style.Font.Size.Points : regel.Font.Size.Value > 0 ? regel.Font.Size.Points : 10;
                etikett.Font = new System.Drawing.Font(boks.Style.Font.Name ?? regel.Font.Name ?? Font.Name, punkter);
                Controls.Add(etikett);
                etikett.BringToFront();
            }
            return y + seksjon.Height.Pixels;
        }
    }
}
