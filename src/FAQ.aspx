<%@ Page CodeBehind="FAQ.aspx.vb" Inherits="Obsalia_FAQ" AutoEventWireup="false" %>
<%@ Register Assembly="AjaxControlToolkit" Namespace="AjaxControlToolkit" TagPrefix="ajaxToolkit" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title></title>
</head>
<body>
    <form id="form1" runat="server">
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender1" runat="server" TargetControlID="Panel1"
        ExpandControlID="tdQ1" CollapseControlID="tdQ1" ImageControlID="Image3" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image3" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="tdQ1" runat="server"><asp:LinkButton ID="LinkButton1" runat="server">Question 1</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel1" runat="server">Answer 1</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender2" runat="server" TargetControlID="Panel2"
        ExpandControlID="td1" CollapseControlID="td1" ImageControlID="Image1" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image1" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td1" runat="server"><asp:LinkButton ID="LinkButton2" runat="server">Question 2</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel2" runat="server">Answer 2</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender3" runat="server" TargetControlID="Panel3"
        ExpandControlID="td2" CollapseControlID="td2" ImageControlID="Image2" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image2" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td2" runat="server"><asp:LinkButton ID="LinkButton3" runat="server">Question 3</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel3" runat="server">Answer 3</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender4" runat="server" TargetControlID="Panel4"
        ExpandControlID="td3" CollapseControlID="td3" ImageControlID="Image4" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image4" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td3" runat="server"><asp:LinkButton ID="LinkButton4" runat="server">Question 4</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel4" runat="server">Answer 4</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender5" runat="server" TargetControlID="Panel5"
        ExpandControlID="td4" CollapseControlID="td4" ImageControlID="Image5" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image5" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td4" runat="server"><asp:LinkButton ID="LinkButton5" runat="server">Question 5</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel5" runat="server">Answer 5</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender6" runat="server" TargetControlID="Panel6"
        ExpandControlID="td5" CollapseControlID="td5" ImageControlID="Image6" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image6" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td5" runat="server"><asp:LinkButton ID="LinkButton6" runat="server">Question 6</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel6" runat="server">Answer 6</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender7" runat="server" TargetControlID="Panel7"
        ExpandControlID="td6" CollapseControlID="td6" ImageControlID="Image7" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image7" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td6" runat="server"><asp:LinkButton ID="LinkButton7" runat="server">Question 7</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel7" runat="server">Answer 7</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender22" runat="server" TargetControlID="Panel22"
        ExpandControlID="td21" CollapseControlID="td21" ImageControlID="Image22" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image22" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td21" runat="server"><asp:LinkButton ID="LinkButton22" runat="server">Question 8</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel22" runat="server">Answer 8</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender23" runat="server" TargetControlID="Panel23"
        ExpandControlID="td22" CollapseControlID="td22" ImageControlID="Image23" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image23" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td22" runat="server"><asp:LinkButton ID="LinkButton23" runat="server">Question 9</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel23" runat="server">Answer 9</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender24" runat="server" TargetControlID="Panel24"
        ExpandControlID="td23" CollapseControlID="td23" ImageControlID="Image24" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image24" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td23" runat="server"><asp:LinkButton ID="LinkButton24" runat="server">Question 10</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel24" runat="server">Answer 10</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender25" runat="server" TargetControlID="Panel25"
        ExpandControlID="td24" CollapseControlID="td24" ImageControlID="Image25" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image25" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td24" runat="server"><asp:LinkButton ID="LinkButton25" runat="server">Question 11</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel25" runat="server">Answer 11</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender8" runat="server" TargetControlID="Panel8"
        ExpandControlID="td7" CollapseControlID="td7" ImageControlID="Image8" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image8" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td7" runat="server"><asp:LinkButton ID="LinkButton8" runat="server">Question 12</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel8" runat="server">Answer 12</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender9" runat="server" TargetControlID="Panel9"
        ExpandControlID="td8" CollapseControlID="td8" ImageControlID="Image9" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image9" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td8" runat="server"><asp:LinkButton ID="LinkButton9" runat="server">Question 13</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel9" runat="server">Answer 13</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender10" runat="server" TargetControlID="Panel10"
        ExpandControlID="td9" CollapseControlID="td9" ImageControlID="Image10" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image10" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td9" runat="server"><asp:LinkButton ID="LinkButton10" runat="server">Question 14</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel10" runat="server">Answer 14</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender11" runat="server" TargetControlID="Panel11"
        ExpandControlID="td10" CollapseControlID="td10" ImageControlID="Image11" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image11" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td10" runat="server"><asp:LinkButton ID="LinkButton11" runat="server">Question 15</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel11" runat="server">Answer 15</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender12" runat="server" TargetControlID="Panel12"
        ExpandControlID="td11" CollapseControlID="td11" ImageControlID="Image12" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image12" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td11" runat="server"><asp:LinkButton ID="LinkButton12" runat="server">Question 16</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel12" runat="server">Answer 16</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender13" runat="server" TargetControlID="Panel13"
        ExpandControlID="td12" CollapseControlID="td12" ImageControlID="Image13" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image13" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td12" runat="server"><asp:LinkButton ID="LinkButton13" runat="server">Question 17</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel13" runat="server">Answer 17</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender14" runat="server" TargetControlID="Panel14"
        ExpandControlID="td13" CollapseControlID="td13" ImageControlID="Image14" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image14" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td13" runat="server"><asp:LinkButton ID="LinkButton14" runat="server">Question 18</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel14" runat="server">Answer 18</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender15" runat="server" TargetControlID="Panel15"
        ExpandControlID="td14" CollapseControlID="td14" ImageControlID="Image15" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image15" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td14" runat="server"><asp:LinkButton ID="LinkButton15" runat="server">Question 19</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel15" runat="server">Answer 19</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender16" runat="server" TargetControlID="Panel16"
        ExpandControlID="td15" CollapseControlID="td15" ImageControlID="Image16" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image16" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td15" runat="server"><asp:LinkButton ID="LinkButton16" runat="server">Question 20</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel16" runat="server">Answer 20</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender17" runat="server" TargetControlID="Panel17"
        ExpandControlID="td16" CollapseControlID="td16" ImageControlID="Image17" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image17" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td16" runat="server"><asp:LinkButton ID="LinkButton17" runat="server">Question 21</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel17" runat="server">Answer 21</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender18" runat="server" TargetControlID="Panel18"
        ExpandControlID="td17" CollapseControlID="td17" ImageControlID="Image18" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image18" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td17" runat="server"><asp:LinkButton ID="LinkButton18" runat="server">Question 22</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel18" runat="server">Answer 22</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender19" runat="server" TargetControlID="Panel19"
        ExpandControlID="td18" CollapseControlID="td18" ImageControlID="Image19" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image19" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td18" runat="server"><asp:LinkButton ID="LinkButton19" runat="server">Question 23</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel19" runat="server">Answer 23</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender20" runat="server" TargetControlID="Panel20"
        ExpandControlID="td19" CollapseControlID="td19" ImageControlID="Image20" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image20" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td19" runat="server"><asp:LinkButton ID="LinkButton20" runat="server">Question 24</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel20" runat="server">Answer 24</asp:Panel>
    <ajaxToolkit:CollapsiblePanelExtender ID="CollapsiblePanelExtender21" runat="server" TargetControlID="Panel21"
        ExpandControlID="td20" CollapseControlID="td20" ImageControlID="Image21" Collapsed="true" SuppressPostBack="true"
        CollapsedImage="~/images/collapsed.gif" ExpandedImage="~/images/expanded.gif" />
    <table>
        <tr>
            <td><asp:Image ID="Image21" runat="server" ImageUrl="~/images/collapsed.gif" /></td>
            <td id="td20" runat="server"><asp:LinkButton ID="LinkButton21" runat="server">Question 25</asp:LinkButton></td>
        </tr>
    </table>
    <asp:Panel ID="Panel21" runat="server">Answer 25</asp:Panel>
    </form>
</body>
</html>
