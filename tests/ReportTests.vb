Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

' The three reports, as their cached wrappers make them for the main window.
Public Class ReportTests
    ''' <summary>
    ''' Each case pairs a wrapper type with how many of its report's properties have exactly the
    ''' type Section, so adding or removing a section property changes the expected count.
    ''' </summary>
    <Theory>
    <InlineData(GetType(CachedItemRankByAllCustomerReport), 17)>
    <InlineData(GetType(CachedVB_StdCostVariance_CompanyReport), 10)>
    <InlineData(GetType(CachedCustomerDashboardReport), 5)>
    Public Sub EachCallMakesANewReportOnTheWrappersSiteWhoseSectionsResolveFromItsLayout(ByVal wrapperType As Type, ByVal sectionCount As Integer)
        Dim wrapper = CType(Activator.CreateInstance(wrapperType), ICachedReport)
        Dim container As New Container()
        ' Adding the wrapper to a container under the name "Report" gives it a Site, which every
        ' report it creates must then share.
        container.Add(CType(wrapper, IComponent), "Report")

        Dim report = wrapper.CreateReport()

        Assert.NotSame(report, wrapper.CreateReport())
        Assert.Same(CType(wrapper, IComponent).Site, report.Site)
        Dim sections = report.GetType().GetProperties().Where(Function(p) p.PropertyType Is GetType(Section)).ToList()
        Assert.Equal(sectionCount, sections.Count)
        ' Each such property must return the section whose Name equals the property's name.
        Assert.All(sections, Sub(p) Assert.Equal(p.Name, CType(p.GetValue(report), Section).Name))
    End Sub
End Class
