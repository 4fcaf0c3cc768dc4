-- Report templates of Tithe (Reports rows with Type 'Tithes', AllowEdit 0), loaded after Tithe.sql.
-- The Donor Totals Jan-Dec templates have Type 'Tithes Window': only the Tithes window's button fills
-- their months, so Custom Reports does not list them.
-- ReportStream holds the report layout in the XML of the DevExpress reports stand-in (stubs/DevExpress.XtraReports).
BEGIN TRANSACTION;
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Summary-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Donation Summary" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="20,132" SizeF="80,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="100,132" SizeF="235,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="335,132" SizeF="105,20" Text="Deductible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="440,132" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="545,132" SizeF="105,20" Text="Pledged" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="0,2" SizeF="400,20" Text="[LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader2" HeightF="0">
      <GroupField FieldName="AccountNum" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="0" />
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="20,2" SizeF="300,20" Text="Total for [LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="335,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter2" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="100,0" SizeF="235,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="335,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="335,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel19" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel20" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 1, 0, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Summary No Pledges-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Donation Summary" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="20,132" SizeF="80,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="100,132" SizeF="235,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="440,132" SizeF="105,20" Text="Deductible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="545,132" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="0,2" SizeF="400,20" Text="[LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader2" HeightF="0">
      <GroupField FieldName="AccountNum" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="0" />
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="20,2" SizeF="300,20" Text="Total for [LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter2" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="100,0" SizeF="235,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 0, 0, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Summary-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Donation Summary" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="20,132" SizeF="80,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="100,132" SizeF="235,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="440,132" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="545,132" SizeF="105,20" Text="Pledged" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="0,2" SizeF="400,20" Text="[LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader2" HeightF="0">
      <GroupField FieldName="AccountNum" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="0" />
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="20,2" SizeF="300,20" Text="Total for [LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter2" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="100,0" SizeF="235,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 1, 0, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Summary No Pledges-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Donation Summary" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="20,132" SizeF="80,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="100,132" SizeF="235,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="545,132" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="0,2" SizeF="400,20" Text="[LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader2" HeightF="0">
      <GroupField FieldName="AccountNum" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="0" />
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="20,2" SizeF="300,20" Text="Total for [LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter2" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="100,0" SizeF="235,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 0, 0, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Details-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Donation Details" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="20,132" SizeF="80,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="100,132" SizeF="55,20" Text="Acct" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="155,132" SizeF="115,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="270,132" SizeF="65,20" Text="Check" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="335,132" SizeF="105,20" Text="Deductible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="440,132" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="545,132" SizeF="105,20" Text="Pledged" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="0,2" SizeF="400,20" Text="[LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="100,0" SizeF="55,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="155,0" SizeF="115,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="270,0" SizeF="65,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CheckNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="335,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="20,2" SizeF="300,20" Text="Total for [LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="335,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel19" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel20" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel21" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel22" LocationFloat="335,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel23" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel24" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 1, 0, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Details No Pledges-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Donation Details" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="20,132" SizeF="80,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="100,132" SizeF="55,20" Text="Acct" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="155,132" SizeF="115,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="270,132" SizeF="65,20" Text="Check" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="440,132" SizeF="105,20" Text="Deductible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="545,132" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="0,2" SizeF="400,20" Text="[LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="100,0" SizeF="55,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="155,0" SizeF="115,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="270,0" SizeF="65,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CheckNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="20,2" SizeF="300,20" Text="Total for [LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel19" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel20" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 0, 0, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Details-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Donation Details" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="20,132" SizeF="80,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="100,132" SizeF="55,20" Text="Acct" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="155,132" SizeF="115,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="270,132" SizeF="65,20" Text="Check" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="440,132" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="545,132" SizeF="105,20" Text="Pledged" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="0,2" SizeF="400,20" Text="[LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="100,0" SizeF="55,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="155,0" SizeF="115,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="270,0" SizeF="65,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CheckNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="20,2" SizeF="300,20" Text="Total for [LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel19" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel20" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 1, 0, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Details No Pledges-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Donation Details" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="20,132" SizeF="80,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="100,132" SizeF="55,20" Text="Acct" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="155,132" SizeF="115,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="270,132" SizeF="65,20" Text="Check" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="545,132" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="0,2" SizeF="400,20" Text="[LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="100,0" SizeF="55,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="155,0" SizeF="115,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="270,0" SizeF="65,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CheckNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="20,2" SizeF="300,20" Text="Total for [LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 0, 0, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Combo-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Donation Combo" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="40,132" SizeF="80,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="120,132" SizeF="80,20" Text="Check" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="200,132" SizeF="135,20" Text="Note" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="335,132" SizeF="105,20" Text="Deductible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="440,132" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="545,132" SizeF="105,20" Text="Pledged" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="0,2" SizeF="400,20" Text="[LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader2" HeightF="20">
      <GroupField FieldName="AccountNum" />
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="20,0" SizeF="400,20" Text="[AccountNum] [AccountName]" Font="DejaVu Serif,9.75,Italic" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="40,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="120,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CheckNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="200,0" SizeF="135,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TithesNote" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="335,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="20,2" SizeF="300,20" Text="Total for [LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="335,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel19" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter2" HeightF="24">
      <Control Type="XRLabel" Name="XrLabel20" LocationFloat="40,0" SizeF="300,20" Text="Subtotal [AccountName]" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel21" LocationFloat="335,0" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel22" LocationFloat="440,0" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel23" LocationFloat="545,0" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel24" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel25" LocationFloat="335,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel26" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel27" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 1, 0, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Combo No Pledges-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Donation Combo" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="40,132" SizeF="80,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="120,132" SizeF="80,20" Text="Check" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="200,132" SizeF="135,20" Text="Note" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="440,132" SizeF="105,20" Text="Deductible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="545,132" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="0,2" SizeF="400,20" Text="[LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader2" HeightF="20">
      <GroupField FieldName="AccountNum" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="20,0" SizeF="400,20" Text="[AccountNum] [AccountName]" Font="DejaVu Serif,9.75,Italic" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="40,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="120,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CheckNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="200,0" SizeF="135,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TithesNote" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="20,2" SizeF="300,20" Text="Total for [LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter2" HeightF="24">
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="40,0" SizeF="300,20" Text="Subtotal [AccountName]" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="440,0" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel19" LocationFloat="545,0" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel20" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel21" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel22" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 0, 0, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Combo-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Donation Combo" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="40,132" SizeF="80,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="120,132" SizeF="80,20" Text="Check" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="200,132" SizeF="135,20" Text="Note" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="440,132" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="545,132" SizeF="105,20" Text="Pledged" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="0,2" SizeF="400,20" Text="[LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader2" HeightF="20">
      <GroupField FieldName="AccountNum" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="20,0" SizeF="400,20" Text="[AccountNum] [AccountName]" Font="DejaVu Serif,9.75,Italic" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="40,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="120,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CheckNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="200,0" SizeF="135,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TithesNote" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="20,2" SizeF="300,20" Text="Total for [LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter2" HeightF="24">
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="40,0" SizeF="300,20" Text="Subtotal [AccountName]" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="440,0" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel19" LocationFloat="545,0" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel20" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel21" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel22" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 1, 0, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Combo No Pledges-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Donation Combo" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="40,132" SizeF="80,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="120,132" SizeF="80,20" Text="Check" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="200,132" SizeF="135,20" Text="Note" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="545,132" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="0,2" SizeF="400,20" Text="[LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader2" HeightF="20">
      <GroupField FieldName="AccountNum" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="20,0" SizeF="400,20" Text="[AccountNum] [AccountName]" Font="DejaVu Serif,9.75,Italic" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="40,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="120,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CheckNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="200,0" SizeF="135,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TithesNote" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="20,2" SizeF="300,20" Text="Total for [LabelName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter2" HeightF="24">
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="40,0" SizeF="300,20" Text="Subtotal [AccountName]" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="545,0" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 0, 0, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Summary Canadian Receipt-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="84">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="194" PageBreak="BeforeBand">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,0" SizeF="650,25" Text="Official Receipt for Income Tax Purposes" Font="DejaVu Serif,13,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="430,30" SizeF="100,20" Text="Receipt No." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+SerialNum" Name="SerialNum1" LocationFloat="530,30" SizeF="120,20" Text="SerialNum" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="0,30" SizeF="145,20" Text="Donations received:" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="145,30" SizeF="280,20" Text="DateRange" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+MailLabel" Name="MailLabel1" LocationFloat="20,60" SizeF="350,100" Text="MailLabel" TextAlignment="TopLeft" Padding="2,2,0,0,100" Multiline="True" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="20,170" SizeF="80,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="100,170" SizeF="235,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="335,170" SizeF="105,20" Text="Eligible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="440,170" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="545,170" SizeF="105,20" Text="Pledged" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader2" HeightF="0">
      <GroupField FieldName="AccountNum" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="0" />
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="190">
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="20,4" SizeF="300,20" Text="Total eligible for tax purposes:" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="335,4" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="440,4" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="545,4" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="Tithe.garvanexFormReports+DollarsCents" Name="DollarsCents1" LocationFloat="20,28" SizeF="630,20" Text="DollarsCents" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="Tithe.garvanexFormReports+DonationMsg" Name="DonationMsg1" LocationFloat="20,52" SizeF="630,50" Text="DonationMsg" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+ReceiptMsg" Name="ReceiptMsg1" LocationFloat="20,106" SizeF="630,50" Text="ReceiptMsg" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="20,166" SizeF="400,20" Text="Authorized signature: ______________________________" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter2" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="100,0" SizeF="235,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="335,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 1, 1, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Summary Canadian Receipt No Pledges-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="84">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="194" PageBreak="BeforeBand">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,0" SizeF="650,25" Text="Official Receipt for Income Tax Purposes" Font="DejaVu Serif,13,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="430,30" SizeF="100,20" Text="Receipt No." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+SerialNum" Name="SerialNum1" LocationFloat="530,30" SizeF="120,20" Text="SerialNum" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="0,30" SizeF="145,20" Text="Donations received:" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="145,30" SizeF="280,20" Text="DateRange" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+MailLabel" Name="MailLabel1" LocationFloat="20,60" SizeF="350,100" Text="MailLabel" TextAlignment="TopLeft" Padding="2,2,0,0,100" Multiline="True" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="20,170" SizeF="80,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="100,170" SizeF="235,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="440,170" SizeF="105,20" Text="Eligible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="545,170" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader2" HeightF="0">
      <GroupField FieldName="AccountNum" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="0" />
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="190">
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="20,4" SizeF="300,20" Text="Total eligible for tax purposes:" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="440,4" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="545,4" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="Tithe.garvanexFormReports+DollarsCents" Name="DollarsCents1" LocationFloat="20,28" SizeF="630,20" Text="DollarsCents" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="Tithe.garvanexFormReports+DonationMsg" Name="DonationMsg1" LocationFloat="20,52" SizeF="630,50" Text="DonationMsg" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+ReceiptMsg" Name="ReceiptMsg1" LocationFloat="20,106" SizeF="630,50" Text="ReceiptMsg" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="20,166" SizeF="400,20" Text="Authorized signature: ______________________________" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter2" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="100,0" SizeF="235,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 0, 1, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Summary Canadian Receipt-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="84">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="194" PageBreak="BeforeBand">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,0" SizeF="650,25" Text="Official Receipt for Income Tax Purposes" Font="DejaVu Serif,13,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="430,30" SizeF="100,20" Text="Receipt No." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+SerialNum" Name="SerialNum1" LocationFloat="530,30" SizeF="120,20" Text="SerialNum" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="0,30" SizeF="145,20" Text="Donations received:" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="145,30" SizeF="280,20" Text="DateRange" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+MailLabel" Name="MailLabel1" LocationFloat="20,60" SizeF="350,100" Text="MailLabel" TextAlignment="TopLeft" Padding="2,2,0,0,100" Multiline="True" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="20,170" SizeF="80,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="100,170" SizeF="235,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="440,170" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="545,170" SizeF="105,20" Text="Pledged" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader2" HeightF="0">
      <GroupField FieldName="AccountNum" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="0" />
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="190">
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="20,4" SizeF="300,20" Text="Total eligible for tax purposes:" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="440,4" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="545,4" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="Tithe.garvanexFormReports+DollarsCents" Name="DollarsCents1" LocationFloat="20,28" SizeF="630,20" Text="DollarsCents" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="Tithe.garvanexFormReports+DonationMsg" Name="DonationMsg1" LocationFloat="20,52" SizeF="630,50" Text="DonationMsg" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+ReceiptMsg" Name="ReceiptMsg1" LocationFloat="20,106" SizeF="630,50" Text="ReceiptMsg" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="20,166" SizeF="400,20" Text="Authorized signature: ______________________________" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter2" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="100,0" SizeF="235,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 1, 1, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donation Summary Canadian Receipt No Pledges-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="84">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="194" PageBreak="BeforeBand">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,0" SizeF="650,25" Text="Official Receipt for Income Tax Purposes" Font="DejaVu Serif,13,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="430,30" SizeF="100,20" Text="Receipt No." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+SerialNum" Name="SerialNum1" LocationFloat="530,30" SizeF="120,20" Text="SerialNum" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="0,30" SizeF="145,20" Text="Donations received:" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="145,30" SizeF="280,20" Text="DateRange" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+MailLabel" Name="MailLabel1" LocationFloat="20,60" SizeF="350,100" Text="MailLabel" TextAlignment="TopLeft" Padding="2,2,0,0,100" Multiline="True" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="20,170" SizeF="80,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="100,170" SizeF="235,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="545,170" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader2" HeightF="0">
      <GroupField FieldName="AccountNum" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="0" />
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="190">
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="20,4" SizeF="300,20" Text="Total eligible for tax purposes:" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="545,4" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="Tithe.garvanexFormReports+DollarsCents" Name="DollarsCents1" LocationFloat="20,28" SizeF="630,20" Text="DollarsCents" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="Tithe.garvanexFormReports+DonationMsg" Name="DonationMsg1" LocationFloat="20,52" SizeF="630,50" Text="DonationMsg" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+ReceiptMsg" Name="ReceiptMsg1" LocationFloat="20,106" SizeF="630,50" Text="ReceiptMsg" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="20,166" SizeF="400,20" Text="Authorized signature: ______________________________" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter2" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="100,0" SizeF="235,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 0, 1, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Receipt for Donations over $249.99-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="84">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="194" PageBreak="BeforeBand">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,0" SizeF="650,25" Text="Receipt for Donations" Font="DejaVu Serif,13,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="430,30" SizeF="100,20" Text="Receipt No." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+SerialNum" Name="SerialNum1" LocationFloat="530,30" SizeF="120,20" Text="SerialNum" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="0,30" SizeF="145,20" Text="Donations received:" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="145,30" SizeF="280,20" Text="DateRange" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+MailLabel" Name="MailLabel1" LocationFloat="20,60" SizeF="350,100" Text="MailLabel" TextAlignment="TopLeft" Padding="2,2,0,0,100" Multiline="True" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="20,170" SizeF="80,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="100,170" SizeF="235,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="440,170" SizeF="105,20" Text="Deductible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="545,170" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="100,0" SizeF="235,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="190">
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="20,4" SizeF="300,20" Text="Total deductible contributions:" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="440,4" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="545,4" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="Tithe.garvanexFormReports+DollarsCents" Name="DollarsCents1" LocationFloat="20,28" SizeF="630,20" Text="DollarsCents" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="Tithe.garvanexFormReports+DonationMsg" Name="DonationMsg1" LocationFloat="20,52" SizeF="630,50" Text="DonationMsg" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+ReceiptMsg" Name="ReceiptMsg1" LocationFloat="20,106" SizeF="630,50" Text="ReceiptMsg" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="20,166" SizeF="400,20" Text="Authorized signature: ______________________________" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 0, 0, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Receipt for Donations over $249.99-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="84">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="194" PageBreak="BeforeBand">
      <GroupField FieldName="LabelName" />
      <GroupField FieldName="TitherID" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,0" SizeF="650,25" Text="Receipt for Donations" Font="DejaVu Serif,13,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="430,30" SizeF="100,20" Text="Receipt No." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+SerialNum" Name="SerialNum1" LocationFloat="530,30" SizeF="120,20" Text="SerialNum" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="0,30" SizeF="145,20" Text="Donations received:" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="145,30" SizeF="280,20" Text="DateRange" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+MailLabel" Name="MailLabel1" LocationFloat="20,60" SizeF="350,100" Text="MailLabel" TextAlignment="TopLeft" Padding="2,2,0,0,100" Multiline="True" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="20,170" SizeF="80,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="100,170" SizeF="235,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="545,170" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="20,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="100,0" SizeF="235,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="190">
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="20,4" SizeF="300,20" Text="Total deductible contributions:" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="545,4" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="Tithe.garvanexFormReports+DollarsCents" Name="DollarsCents1" LocationFloat="20,28" SizeF="630,20" Text="DollarsCents" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="Tithe.garvanexFormReports+DonationMsg" Name="DonationMsg1" LocationFloat="20,52" SizeF="630,50" Text="DonationMsg" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+ReceiptMsg" Name="ReceiptMsg1" LocationFloat="20,106" SizeF="630,50" Text="ReceiptMsg" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="20,166" SizeF="400,20" Text="Authorized signature: ______________________________" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDonations', 0, 0, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Accounts Summary-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Accounts Summary" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="0,132" SizeF="70,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="70,132" SizeF="180,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="250,132" SizeF="85,20" Text="Type" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="335,132" SizeF="105,20" Text="Deductible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="440,132" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="545,132" SizeF="105,20" Text="Pledged" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="0,0" SizeF="70,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="70,0" SizeF="180,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="250,0" SizeF="85,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountType" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="335,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmtTot" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmtTot" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmtTot" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="335,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmtTot" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmtTot" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmtTot" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewActSum', 1, 0, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Accounts Summary No Pledges-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Accounts Summary" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="0,132" SizeF="70,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="70,132" SizeF="180,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="250,132" SizeF="85,20" Text="Type" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="440,132" SizeF="105,20" Text="Deductible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="545,132" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="0,0" SizeF="70,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="70,0" SizeF="180,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="250,0" SizeF="85,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountType" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmtTot" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmtTot" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmtTot" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmtTot" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewActSum', 0, 0, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Accounts Summary-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Accounts Summary" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="0,132" SizeF="70,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="70,132" SizeF="265,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="440,132" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="545,132" SizeF="105,20" Text="Pledged" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="0,0" SizeF="70,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="70,0" SizeF="265,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmtTot" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmtTot" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmtTot" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmtTot" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewActSum', 1, 0, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Accounts Summary No Pledges-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Accounts Summary" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="0,132" SizeF="70,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="70,132" SizeF="265,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="545,132" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="0,0" SizeF="70,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="70,0" SizeF="265,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmtTot" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmtTot" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewActSum', 0, 0, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Accounts Details-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Accounts Details" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="20,132" SizeF="75,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="95,132" SizeF="135,20" Text="Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="230,132" SizeF="105,20" Text="Deductible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="335,132" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="440,132" SizeF="105,20" Text="Pledged" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="545,132" SizeF="105,20" Text="Cash" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="AccountNum" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="0,2" SizeF="500,20" Text="[AccountNum] [AccountName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="20,0" SizeF="75,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="95,0" SizeF="135,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="LabelName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="230,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="335,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="20,2" SizeF="300,20" Text="Total for [AccountName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="230,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="335,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel19" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel20" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel21" LocationFloat="230,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel22" LocationFloat="335,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel23" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel24" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewActDetail', 1, 0, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Accounts Details No Pledges-AT', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Accounts Details" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="20,132" SizeF="75,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="95,132" SizeF="135,20" Text="Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="335,132" SizeF="105,20" Text="Deductible" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="440,132" SizeF="105,20" Text="Nondeduct." Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="545,132" SizeF="105,20" Text="Cash" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="AccountNum" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="0,2" SizeF="500,20" Text="[AccountNum] [AccountName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="20,0" SizeF="75,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="95,0" SizeF="135,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="LabelName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="335,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="20,2" SizeF="300,20" Text="Total for [AccountName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="335,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="335,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel19" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NonDeductAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel20" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewActDetail', 0, 0, 1, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Accounts Details-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Accounts Details" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="20,132" SizeF="75,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="95,132" SizeF="135,20" Text="Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="335,132" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="440,132" SizeF="105,20" Text="Pledged" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="545,132" SizeF="105,20" Text="Cash" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="AccountNum" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="0,2" SizeF="500,20" Text="[AccountNum] [AccountName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="20,0" SizeF="75,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="95,0" SizeF="135,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="LabelName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="335,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="20,2" SizeF="300,20" Text="Total for [AccountName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="335,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="335,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel19" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="PledgeAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel20" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewActDetail', 1, 0, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Accounts Details No Pledges-Basic', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Accounts Details" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="20,132" SizeF="75,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="95,132" SizeF="135,20" Text="Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="440,132" SizeF="105,20" Text="Donations" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="545,132" SizeF="105,20" Text="Cash" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="24">
      <GroupField FieldName="AccountNum" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="0,2" SizeF="500,20" Text="[AccountNum] [AccountName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="20,0" SizeF="75,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="95,0" SizeF="135,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="LabelName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="440,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="545,0" SizeF="105,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmt" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="GroupFooterBand" Name="GroupFooter1" HeightF="30">
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="20,2" SizeF="300,20" Text="Total for [AccountName]" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="440,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="545,2" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmt" FormatString="" />
        <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="34">
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="440,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="545,8" SizeF="105,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmt" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewActDetail', 0, 0, 0, 0);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Phone Directory', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Phone Directory" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="0,132" SizeF="220,20" Text="Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="220,132" SizeF="110,20" Text="Phone 1" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="330,132" SizeF="110,20" Text="Phone 2" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="440,132" SizeF="210,20" Text="Email" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="0,0" SizeF="220,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="LabelName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="220,0" SizeF="110,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Phone1" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="330,0" SizeF="110,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Phone2" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="440,0" SizeF="210,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Email" FormatString="" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewTitherOnly', 0, 0, 0, 1);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Deposit Slip', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="([NonDeductAmtTot] &gt; ''0.0'' or [TitheAmtTot] &gt; ''0.0'')">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Deposit Slip" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="0,132" SizeF="80,20" Text="Date" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="80,132" SizeF="230,20" Text="Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="310,132" SizeF="100,20" Text="Check" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="450,132" SizeF="100,20" Text="Cash" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="550,132" SizeF="100,20" Text="Checks" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="0,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TheDate" FormatString="{0:M/d/yyyy}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="80,0" SizeF="230,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="LabelName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="310,0" SizeF="100,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CheckNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="450,0" SizeF="100,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmtTot" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="550,0" SizeF="100,20" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CheckAmtTot" FormatString="{0:$#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="56">
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="0,8" SizeF="300,20" Text="Total" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="450,8" SizeF="100,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CashAmtTot" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="550,8" SizeF="100,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="CheckAmtTot" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:$#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="0,30" SizeF="300,20" Text="Number of items:" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="310,30" SizeF="100,20" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="TitherID" FormatString="" />
        <Summary Running="Report" Func="Count" FormatString="{0}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewDeposit', 0, 0, 0, 1);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Account Names', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="100,100,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="650,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="650,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="650,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="650,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="650,23" Text="Account Names" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="650,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="0,132" SizeF="80,20" Text="Account" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="80,132" SizeF="220,20" Text="Account Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="300,132" SizeF="110,20" Text="Type" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="410,132" SizeF="240,20" Text="Note" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="20">
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="0,0" SizeF="80,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNum" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="80,0" SizeF="220,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="300,0" SizeF="110,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountType" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="410,0" SizeF="240,20" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AccountNote" FormatString="" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="450,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewActOnly', 0, 0, 0, 1);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donor Totals Jan-Dec', 'Tithes Window', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="30,30,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="790,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="790,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="790,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="790,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="790,23" Text="Donor Totals Jan-Dec" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="790,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="0,132" SizeF="106,20" Text="Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="106,132" SizeF="57,20" Text="Jan" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="163,132" SizeF="57,20" Text="Feb" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="220,132" SizeF="57,20" Text="Mar" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="277,132" SizeF="57,20" Text="Apr" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="334,132" SizeF="57,20" Text="May" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="391,132" SizeF="57,20" Text="Jun" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="448,132" SizeF="57,20" Text="Jul" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="505,132" SizeF="57,20" Text="Aug" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="562,132" SizeF="57,20" Text="Sep" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="619,132" SizeF="57,20" Text="Oct" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="676,132" SizeF="57,20" Text="Nov" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="733,132" SizeF="57,20" Text="Dec" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="16">
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="0,0" SizeF="106,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="LabelName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="106,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Jan" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="163,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Feb" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="220,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Mar" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel19" LocationFloat="277,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Apr" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel20" LocationFloat="334,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="May" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel21" LocationFloat="391,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Jun" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel22" LocationFloat="448,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Jul" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel23" LocationFloat="505,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Aug" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel24" LocationFloat="562,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Sep" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel25" LocationFloat="619,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Oct" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel26" LocationFloat="676,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Nov" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel27" LocationFloat="733,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Dec" FormatString="{0:#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="26">
      <Control Type="XRLabel" Name="XrLabel28" LocationFloat="0,6" SizeF="106,16" Text="Total" Font="DejaVu Serif,6,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel29" LocationFloat="106,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Jan" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel30" LocationFloat="163,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Feb" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel31" LocationFloat="220,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Mar" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel32" LocationFloat="277,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Apr" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel33" LocationFloat="334,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="May" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel34" LocationFloat="391,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Jun" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel35" LocationFloat="448,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Jul" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel36" LocationFloat="505,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Aug" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel37" LocationFloat="562,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Sep" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel38" LocationFloat="619,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Oct" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel39" LocationFloat="676,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Nov" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel40" LocationFloat="733,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="Dec" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="590,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewTotalsByMonth', 0, 0, 0, 1);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Donor Totals Jan-Dec Pledges', 'Tithes Window', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="30,30,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="PageHeaderBand" Name="PageHeader" HeightF="154">
      <Control Type="Tithe.garvanexFormReports+Header1" Name="Header11" LocationFloat="0,0" SizeF="790,25" Text="Header1" Font="DejaVu Serif,14,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header2" Name="Header21" LocationFloat="0,25" SizeF="790,18" Text="Header2" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header3" Name="Header31" LocationFloat="0,43" SizeF="790,18" Text="Header3" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+Header4" Name="Header41" LocationFloat="0,61" SizeF="790,18" Text="Header4" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,84" SizeF="790,23" Text="Donor Totals Jan-Dec Pledges" Font="DejaVu Serif,12,Bold" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="Tithe.garvanexFormReports+DateRange" Name="DateRange1" LocationFloat="0,107" SizeF="790,20" Text="DateRange" TextAlignment="TopCenter" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel2" LocationFloat="0,132" SizeF="106,20" Text="Name" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel3" LocationFloat="106,132" SizeF="57,20" Text="Jan" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel4" LocationFloat="163,132" SizeF="57,20" Text="Feb" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel5" LocationFloat="220,132" SizeF="57,20" Text="Mar" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel6" LocationFloat="277,132" SizeF="57,20" Text="Apr" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel7" LocationFloat="334,132" SizeF="57,20" Text="May" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel8" LocationFloat="391,132" SizeF="57,20" Text="Jun" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel9" LocationFloat="448,132" SizeF="57,20" Text="Jul" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel10" LocationFloat="505,132" SizeF="57,20" Text="Aug" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel11" LocationFloat="562,132" SizeF="57,20" Text="Sep" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel12" LocationFloat="619,132" SizeF="57,20" Text="Oct" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel13" LocationFloat="676,132" SizeF="57,20" Text="Nov" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel14" LocationFloat="733,132" SizeF="57,20" Text="Dec" Font="DejaVu Serif,9.75,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100" />
    </Band>
    <Band Type="DetailBand" Name="Detail" HeightF="16">
      <Control Type="XRLabel" Name="XrLabel15" LocationFloat="0,0" SizeF="106,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopLeft" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="LabelName" FormatString="" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel16" LocationFloat="106,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="JanPlg" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel17" LocationFloat="163,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="FebPlg" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel18" LocationFloat="220,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="MarPlg" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel19" LocationFloat="277,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AprPlg" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel20" LocationFloat="334,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="MayPlg" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel21" LocationFloat="391,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="JunPlg" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel22" LocationFloat="448,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="JulPlg" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel23" LocationFloat="505,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AugPlg" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel24" LocationFloat="562,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="SepPlg" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel25" LocationFloat="619,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="OctPlg" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel26" LocationFloat="676,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NovPlg" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel27" LocationFloat="733,0" SizeF="57,16" Font="DejaVu Serif,6,Regular" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="DecPlg" FormatString="{0:#,##0.00}" />
      </Control>
    </Band>
    <Band Type="ReportFooterBand" Name="ReportFooter" HeightF="26">
      <Control Type="XRLabel" Name="XrLabel28" LocationFloat="0,6" SizeF="106,16" Text="Total" Font="DejaVu Serif,6,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" />
      <Control Type="XRLabel" Name="XrLabel29" LocationFloat="106,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="JanPlg" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel30" LocationFloat="163,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="FebPlg" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel31" LocationFloat="220,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="MarPlg" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel32" LocationFloat="277,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AprPlg" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel33" LocationFloat="334,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="MayPlg" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel34" LocationFloat="391,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="JunPlg" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel35" LocationFloat="448,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="JulPlg" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel36" LocationFloat="505,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="AugPlg" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel37" LocationFloat="562,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="SepPlg" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel38" LocationFloat="619,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="OctPlg" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel39" LocationFloat="676,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="NovPlg" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
      <Control Type="XRLabel" Name="XrLabel40" LocationFloat="733,6" SizeF="57,16" Font="DejaVu Serif,6,Bold" TextAlignment="TopRight" Padding="2,2,0,0,100">
        <Binding PropertyName="Text" DataMember="DecPlg" FormatString="" />
        <Summary Running="Report" Func="Sum" FormatString="{0:#,##0.00}" />
      </Control>
    </Band>
    <Band Type="PageFooterBand" Name="PageFooter" HeightF="30">
      <Control Type="XRPageInfo" Name="XrPageInfo1" LocationFloat="0,5" SizeF="200,20" TextAlignment="TopLeft" Padding="2,2,0,0,100" PageInfo="DateTime" Format="{0:M/d/yyyy}" />
      <Control Type="XRPageInfo" Name="XrPageInfo2" LocationFloat="590,5" SizeF="200,20" TextAlignment="TopRight" Padding="2,2,0,0,100" PageInfo="NumberOfTotal" Format="Page {0} of {1}" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewTotalsByMonth', 0, 0, 0, 1);
INSERT INTO Reports (Name, Type, Category, AllowEdit, Layout, ReportStream, GridView, OptPledge, OptCanadian, OptActTypes, OptInclude) VALUES ('Avery 5160 Labels', 'Tithes', '', 0, '', '<?xml version="1.0" encoding="utf-8"?>
<XtraReportLayout Format="XtraReports stand-in layout 1">
  <Report Margins="19,19,50,50" ScriptLanguage="CSharp" Version="11.1" DataMember="MyData" FilterString="">
    <Band Type="DetailBand" Name="Detail" HeightF="100" MultiColumnMode="UseColumnCount" ColumnCount="3">
      <Control Type="Tithe.garvanexFormReports+MailLabel" Name="MailLabel1" LocationFloat="10,6" SizeF="250,88" Text="MailLabel" TextAlignment="TopLeft" Padding="2,2,0,0,100" Multiline="True" />
    </Band>
    <Band Type="TopMarginBand" Name="TopMargin" HeightF="50" />
    <Band Type="BottomMarginBand" Name="BottomMargin" HeightF="50" />
  </Report>
</XtraReportLayout>', 'GridViewLabels', 0, 0, 0, 1);
-- The plain layout of each original template's grid view (no filter, the columns as designed),
-- restored whenever an original is picked in Custom Reports.
UPDATE Reports SET Layout = '<GridViewLayout View="GridViewActDetail">
  <Column Name="GridColumn1" FieldName="Envelope" VisibleIndex="0" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn2" FieldName="LabelName" VisibleIndex="1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn3" FieldName="MiscInfo" VisibleIndex="2" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn4" FieldName="Address" VisibleIndex="3" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn5" FieldName="City" VisibleIndex="4" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn8" FieldName="State" VisibleIndex="5" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn9" FieldName="Zip" VisibleIndex="6" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn12" FieldName="Country" VisibleIndex="7" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn13" FieldName="Phone1" VisibleIndex="8" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn14" FieldName="Phone2" VisibleIndex="9" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn15" FieldName="Phone1Name" VisibleIndex="10" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn16" FieldName="Phone2Name" VisibleIndex="11" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn17" FieldName="Salutation" VisibleIndex="12" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn18" FieldName="Email" VisibleIndex="13" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn19" FieldName="GiverType" VisibleIndex="14" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn20" FieldName="SendReportsViaEMail" VisibleIndex="15" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn21" FieldName="DontPrintLabel" VisibleIndex="16" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn22" FieldName="DontPrintDonationRpt" VisibleIndex="17" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn23" FieldName="MailList1" VisibleIndex="18" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn24" FieldName="MailList2" VisibleIndex="19" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn25" FieldName="MailList3" VisibleIndex="20" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn26" FieldName="MailList4" VisibleIndex="21" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTitherNote3" FieldName="TitherNote" VisibleIndex="22" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAppendDt3" FieldName="AppendDt" VisibleIndex="23" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn28" FieldName="TitheAmt" VisibleIndex="24" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="NonDeductAmt9" FieldName="NonDeductAmt" VisibleIndex="25" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="CashAmt" FieldName="CashAmt" VisibleIndex="26" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn29" FieldName="PledgeAmt" VisibleIndex="27" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTitherID3" FieldName="TitherID" VisibleIndex="-1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn35" FieldName="TheDate" VisibleIndex="28" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn36" FieldName="CheckNum" VisibleIndex="29" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTithesNote1" FieldName="TithesNote" VisibleIndex="30" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn38" FieldName="AccountName" VisibleIndex="31" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn39" FieldName="AccountType" VisibleIndex="32" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn40" FieldName="AccountNote" VisibleIndex="33" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn59" FieldName="AccountNum" VisibleIndex="34" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Filter />
</GridViewLayout>' WHERE GridView = 'GridViewActDetail' AND AllowEdit = 0;
UPDATE Reports SET Layout = '<GridViewLayout View="GridViewActOnly">
  <Column Name="colAccountID1" FieldName="AccountID" VisibleIndex="-1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn6" FieldName="AccountNum" VisibleIndex="0" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn7" FieldName="AccountName" VisibleIndex="1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn10" FieldName="AccountType" VisibleIndex="2" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn11" FieldName="AccountNote" VisibleIndex="3" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Filter />
</GridViewLayout>' WHERE GridView = 'GridViewActOnly' AND AllowEdit = 0;
UPDATE Reports SET Layout = '<GridViewLayout View="GridViewActSum">
  <Column Name="colAccountID" FieldName="AccountID" VisibleIndex="-1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAccountNum1" FieldName="AccountNum" VisibleIndex="0" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAccountName1" FieldName="AccountName" VisibleIndex="1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAccountType1" FieldName="AccountType" VisibleIndex="2" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAccountNote1" FieldName="AccountNote" VisibleIndex="3" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTitheAmtTot" FieldName="TitheAmtTot" VisibleIndex="4" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colPledgeAmtTot" FieldName="PledgeAmtTot" VisibleIndex="5" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colNonDeductAmtTot" FieldName="NonDeductAmtTot" VisibleIndex="6" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colPledgeTitheBal" FieldName="PledgeTitheBal" VisibleIndex="7" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn108" FieldName="TitheAmtCnt" VisibleIndex="8" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colNonDeductAmtCnt" FieldName="NonDeductAmtCnt" VisibleIndex="9" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn143" FieldName="PledgeAmtCnt" VisibleIndex="10" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Filter />
</GridViewLayout>' WHERE GridView = 'GridViewActSum' AND AllowEdit = 0;
UPDATE Reports SET Layout = '<GridViewLayout View="GridViewDeposit">
  <Column Name="CashAmtTot" FieldName="CashAmtTot" VisibleIndex="0" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="CheckAmtTot" FieldName="CheckAmtTot" VisibleIndex="1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="TitheAmtTot" FieldName="TitheAmtTot" VisibleIndex="2" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="NonDeductAmtTot3" FieldName="NonDeductAmtTot" VisibleIndex="3" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTitherID5" FieldName="TitherID" VisibleIndex="-1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colEnvelope4" FieldName="Envelope" VisibleIndex="4" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colLabelName3" FieldName="LabelName" VisibleIndex="5" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAddress3" FieldName="Address" VisibleIndex="6" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colCity3" FieldName="City" VisibleIndex="7" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colState3" FieldName="State" VisibleIndex="8" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colMiscInfo3" FieldName="MiscInfo" VisibleIndex="9" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colZip3" FieldName="Zip" VisibleIndex="10" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colCountry3" FieldName="Country" VisibleIndex="11" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn141" FieldName="GiverType" VisibleIndex="12" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colCheckNum1" FieldName="CheckNum" VisibleIndex="13" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTithesNote2" FieldName="TithesNote" VisibleIndex="14" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTheDate1" FieldName="TheDate" VisibleIndex="15" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Filter />
</GridViewLayout>' WHERE GridView = 'GridViewDeposit' AND AllowEdit = 0;
UPDATE Reports SET Layout = '<GridViewLayout View="GridViewDonations">
  <Column Name="colEnvelope" FieldName="Envelope" VisibleIndex="0" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colLabelName" FieldName="LabelName" VisibleIndex="1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colMiscInfo" FieldName="MiscInfo" VisibleIndex="2" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAddress" FieldName="Address" VisibleIndex="3" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colCity" FieldName="City" VisibleIndex="4" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colState" FieldName="State" VisibleIndex="5" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colZip" FieldName="Zip" VisibleIndex="6" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colCountry" FieldName="Country" VisibleIndex="7" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colPhone1" FieldName="Phone1" VisibleIndex="8" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colPhone2" FieldName="Phone2" VisibleIndex="9" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colPhone1Name" FieldName="Phone1Name" VisibleIndex="10" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colPhone2Name" FieldName="Phone2Name" VisibleIndex="11" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colSalutation" FieldName="Salutation" VisibleIndex="12" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colEmail" FieldName="Email" VisibleIndex="13" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colGiverType" FieldName="GiverType" VisibleIndex="14" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colSendReportsViaEMail" FieldName="SendReportsViaEMail" VisibleIndex="15" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colDontPrintLabel" FieldName="DontPrintLabel" VisibleIndex="16" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colDontPrintDonationRpt" FieldName="DontPrintDonationRpt" VisibleIndex="17" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colMailList1" FieldName="MailList1" VisibleIndex="18" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colMailList2" FieldName="MailList2" VisibleIndex="19" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colMailList3" FieldName="MailList3" VisibleIndex="20" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colMailList4" FieldName="MailList4" VisibleIndex="21" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTitherNote" FieldName="TitherNote" VisibleIndex="22" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAppendDt" FieldName="AppendDt" VisibleIndex="23" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTitheAmt" FieldName="TitheAmt" VisibleIndex="24" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colPledgeAmt" FieldName="PledgeAmt" VisibleIndex="25" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colNonDeductAmt" FieldName="NonDeductAmt" VisibleIndex="26" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTitherID" FieldName="TitherID" VisibleIndex="-1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTheDate" FieldName="TheDate" VisibleIndex="27" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colCheckNum" FieldName="CheckNum" VisibleIndex="28" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTithesNote" FieldName="TithesNote" VisibleIndex="29" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAccountName" FieldName="AccountName" VisibleIndex="30" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAccountType" FieldName="AccountType" VisibleIndex="31" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAccountNote" FieldName="AccountNote" VisibleIndex="32" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAccountNum" FieldName="AccountNum" VisibleIndex="33" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Filter />
</GridViewLayout>' WHERE GridView = 'GridViewDonations' AND AllowEdit = 0;
UPDATE Reports SET Layout = '<GridViewLayout View="GridViewLabels">
  <Column Name="colTitherID2" FieldName="TitherID" VisibleIndex="-1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colEnvelope2" FieldName="Envelope" VisibleIndex="0" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colLabelName2" FieldName="LabelName" VisibleIndex="1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colMiscInfo2" FieldName="MiscInfo" VisibleIndex="2" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAddress2" FieldName="Address" VisibleIndex="3" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colCity2" FieldName="City" VisibleIndex="4" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colState2" FieldName="State" VisibleIndex="5" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colZip2" FieldName="Zip" VisibleIndex="6" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colCountry2" FieldName="Country" VisibleIndex="7" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colPhone12" FieldName="Phone1" VisibleIndex="8" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colPhone22" FieldName="Phone2" VisibleIndex="9" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colPhone1Name2" FieldName="Phone1Name" VisibleIndex="10" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colPhone2Name2" FieldName="Phone2Name" VisibleIndex="11" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colSalutation2" FieldName="Salutation" VisibleIndex="12" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colEmail2" FieldName="Email" VisibleIndex="13" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colGiverType2" FieldName="GiverType" VisibleIndex="14" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colSendReportsViaEMail2" FieldName="SendReportsViaEMail" VisibleIndex="15" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colDontPrintLabel2" FieldName="DontPrintLabel" VisibleIndex="16" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colDontPrintDonationRpt2" FieldName="DontPrintDonationRpt" VisibleIndex="17" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colMailList12" FieldName="MailList1" VisibleIndex="18" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colMailList22" FieldName="MailList2" VisibleIndex="19" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colMailList32" FieldName="MailList3" VisibleIndex="20" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colMailList42" FieldName="MailList4" VisibleIndex="21" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTitherNote2" FieldName="TitherNote" VisibleIndex="22" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAppendDt2" FieldName="AppendDt" VisibleIndex="23" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Filter />
</GridViewLayout>' WHERE GridView = 'GridViewLabels' AND AllowEdit = 0;
UPDATE Reports SET Layout = '<GridViewLayout View="GridViewTitherOnly">
  <Column Name="colTitherID1" FieldName="TitherID" VisibleIndex="-1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colEnvelope3" FieldName="Envelope" VisibleIndex="0" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn30" FieldName="LabelName" VisibleIndex="1" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn31" FieldName="MiscInfo" VisibleIndex="2" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn32" FieldName="Address" VisibleIndex="3" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn33" FieldName="City" VisibleIndex="4" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn34" FieldName="State" VisibleIndex="5" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn41" FieldName="Zip" VisibleIndex="6" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn42" FieldName="Country" VisibleIndex="7" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn43" FieldName="Phone1" VisibleIndex="8" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn44" FieldName="Phone2" VisibleIndex="9" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn45" FieldName="Phone1Name" VisibleIndex="10" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn46" FieldName="Phone2Name" VisibleIndex="11" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn47" FieldName="Salutation" VisibleIndex="12" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn48" FieldName="Email" VisibleIndex="13" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn49" FieldName="GiverType" VisibleIndex="14" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn50" FieldName="SendReportsViaEMail" VisibleIndex="15" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn51" FieldName="DontPrintLabel" VisibleIndex="16" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn52" FieldName="DontPrintDonationRpt" VisibleIndex="17" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn53" FieldName="MailList1" VisibleIndex="18" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn54" FieldName="MailList2" VisibleIndex="19" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn55" FieldName="MailList3" VisibleIndex="20" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="GridColumn56" FieldName="MailList4" VisibleIndex="21" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colTitherNote1" FieldName="TitherNote" VisibleIndex="22" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Column Name="colAppendDt1" FieldName="AppendDt" VisibleIndex="23" Width="75" SortIndex="-1" SortOrder="None" GroupIndex="-1" Fixed="None" />
  <Filter />
</GridViewLayout>' WHERE GridView = 'GridViewTitherOnly' AND AllowEdit = 0;
COMMIT;
