// Stand-in for the Crystal Reports viewer (a renderer is not rebuilt): it shows the report's name and its data rows.
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;

namespace CrystalDecisions.Windows.Forms
{
    public class CrystalReportViewer : UserControl
    {
        private readonly Label title = new Label { Dock = DockStyle.Top };
        private readonly DataGridView rows = new DataGridView { Dock = DockStyle.Fill, ReadOnly = true, AllowUserToAddRows = false };
        private object reportSource;

        public CrystalReportViewer()
        {
            Controls.Add(rows);
            Controls.Add(title);
        }

        public object ReportSource
        {
            get => reportSource;
            set
            {
                reportSource = value;
                title.Text = value?.GetType().Name;
                rows.DataSource = (value as ReportDocument)?.DataSource;
            }
        }
    }
}
