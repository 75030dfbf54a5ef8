// Stand-in for the Crystal Reports engine (a renderer, not rebuilt): a report keeps the data it is given and reads
// its layout, the report's sections in order, one name a line, from the .rpt resource embedded beside its class.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Linq;

namespace CrystalDecisions.CrystalReports.Engine
{
    public class ReportDocument : Component
    {
        private ReportDefinition definition;

        internal object DataSource { get; private set; }

        public ReportDefinition ReportDefinition => definition ?? (definition = new ReportDefinition(ReadLayout()));

        public void SetDataSource(object dataSource)
        {
            DataSource = dataSource;
        }

        internal virtual string ReadLayout() => throw new InvalidOperationException("Load report failed: the report has no layout.");
    }

    public class ReportClass : ReportDocument
    {
        public virtual string ResourceName { get; set; }

        public virtual bool NewGenerator { get; set; }

        public virtual string FullResourceName { get; set; }

        internal override string ReadLayout()
        {
            using (var stream = GetType().Assembly.GetManifestResourceStream(FullResourceName))
            {
                if (stream == null)
                    throw new InvalidOperationException($"Load report failed: the report resource '{FullResourceName}' is not embedded in {GetType().Assembly.GetName().Name}.");
                return new StreamReader(stream).ReadToEnd();
            }
        }
    }

    public class ReportDefinition
    {
        internal ReportDefinition(string layout)
        {
            Sections = layout.Split('\n').Select(line => line.Trim()).Where(line => line.Length > 0).Select(name => new Section(name)).ToList();
        }

        public List<Section> Sections { get; }
    }

    public class Section
    {
        internal Section(string name)
        {
            Name = name;
        }

        public string Name { get; }
    }
}
