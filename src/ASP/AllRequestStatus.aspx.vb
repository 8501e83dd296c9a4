' Builds the control tree of the Request Status page and places it in the CPH_HelpDesk placeholder
' of ~/HelpDesk.master. The tree holds a request-id drop-down that posts back on change, a
' MultiView of ten View panels filled with empty Labels, and two hidden panels. The first
' constructed instance reads the page's string resource and file-dependency list once into shared
' fields. FrameworkInitialize must point the page at that resource before __BuildControlTree runs,
' because every CreateResourceBasedLiteralControl call slices markup out of it by offset and
' length. Each __BuildControl function creates one control, stores it in its page field, applies
' the style-sheet skin before its own settings, and adds children in render order through
' IParserAccessor.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    ''' <summary>
    ''' Page class for ~/AllRequestStatus.aspx built on Global.AllRequestStatus. Implementing
    ''' IRequiresSessionState gives each request to this page read-write access to session state.
    ''' DebuggerNonUserCode on the members below makes the debugger step over them.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class allrequeststatus_aspx
        Inherits Global.AllRequestStatus
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Shared by all instances of the page. It becomes True after the first constructor has
        ''' filled __stringResource and __fileDependencies, so later instances skip reading the
        ''' resource and building the dependency list again.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the page's string resource as an opaque Object. FrameworkInitialize hands it to
        ''' SetStringResourcePointer at offset 0. After that, each
        ''' CreateResourceBasedLiteralControl(offset, length, True) call takes that many characters
        ''' starting at that offset, so every hard-coded offset below must match this resource
        ''' exactly.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped form of the eight dependency paths listed in the constructor. The same object is
        ''' passed to AddWrappedFileDependencies on every request, so the list is built once per
        ''' type and not per request.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode>
        Public Sub New()
            ' The base constructor runs before any page-specific setup, so everything below can
            ' rely on a fully constructed base page.
            MyBase.New()
            ' Set on every instance, not only the first; the framework uses this app-relative path
            ' as the page's own location.
            Me.AppRelativeVirtualPath = "~/AllRequestStatus.aspx"
            ' Only an instance that finds the shared flag False runs this block. The flag is set
            ' last, after both shared fields hold their values.
            If Not __initialized Then
                ' Reads the resource once and keeps it in the shared field; every later instance
                ' reuses it through SetStringResourcePointer.
                __stringResource = Me.ReadStringResource()
                ' In Visual Basic, Dim dependencies(7) sets an upper bound of 7, which gives eight
                ' slots with indexes 0 through 7, and each slot is filled below. Adding a ninth
                ' path means raising the bound to 8; otherwise assigning dependencies(8) throws
                ' IndexOutOfRangeException.
                Dim dependencies(7) As String
                ' The list covers the page markup, the master page and its code file, both menu
                ' user controls and their code files, and finally this page's own code file at
                ' index 7.
                dependencies(0) = "~/AllRequestStatus.aspx"
                dependencies(1) = "~/HelpDesk.master"
                dependencies(2) = "~/HelpDesk.master.vb"
                dependencies(3) = "~/UserControls/HorizontalMenu.ascx"
                dependencies(4) = "~/UserControls/HorizontalMenu.ascx.vb"
                dependencies(5) = "~/UserControls/VerticalMenu.ascx"
                dependencies(6) = "~/UserControls/VerticalMenu.ascx.vb"
                dependencies(7) = "~/AllRequestStatus.aspx.vb"
                ' Converts the plain path array into the framework's wrapped dependency object.
                ' Only the wrapped result is kept; the local array is discarded when the
                ' constructor returns.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' Setting the flag after both assignments means a constructor that throws partway
                ' through leaves it False, so the next instance tries the shared setup again.
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds and is assigned on every construction, not just
            ' the first. ASP.NET applies it only when the application's compilation element is not
            ' in debug mode.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Creates the caption Literal with fixed Text "Request Id:" that sits in the cell before
        ''' the drop-down. Setting TemplateControl to Me records this page as the control's
        ''' containing template.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxRequestId() As Literal
            Dim ctrl As New Literal()
            uxRequestId = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxRequestId"
            ctrl.Text = "Request Id:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the request-id drop-down. ApplyStyleSheetSkin runs before CssClass, Bold and
        ''' Width are set, so these explicit values win over any style-sheet-theme skin. Skins from
        ''' the page Theme set in __BuildControlTree are applied later in the life cycle and can
        ''' still override them. The drop-down starts with no items.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxdpRequestId() As DropDownList
            Dim ctrl As New DropDownList()
            uxdpRequestId = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxdpRequestId"
            ctrl.CssClass = "form-control"
            ' AutoPostBack True makes a change of selection submit the form at once. The server
            ' then sees SelectedIndexChanged on that postback without the user pressing any
            ' button.
            ctrl.AutoPostBack = True
            ctrl.Font.Bold = True
            ' Fixed width of 350 pixels; rendered as an inline width style on the select element.
            ctrl.Width = New Unit(350.0, UnitType.Pixel)
            Return ctrl
        End Function

        ''' <summary>
        ''' Value Literal with no Text, so it renders nothing until code assigns Text. In its
        ''' default mode, a Literal writes its Text straight into the response with no wrapping tag
        ''' and no HTML encoding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxRequestDetails() As Literal
            Dim ctrl As New Literal()
            uxRequestDetails = ctrl
            ctrl.ID = "uxRequestDetails"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the View that becomes index 0 of uxRequestMV. Its content is, in order, a
        ''' resource slice, the uxRequestDetails Literal, and a literal of closing &lt;/td&gt;,
        ''' &lt;/tr&gt; and &lt;/table&gt; tags.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxchequereuestView() As View
            Dim ctrl As New View()
            uxchequereuestView = ctrl
            ctrl.ID = "uxchequereuestView"
            Dim childLiteral As Literal
            ' Children added through IParserAccessor render in the order they are added, so moving
            ' a line here moves that piece of the HTML.
            Dim parser As IParserAccessor = ctrl
            ' The first slice of the resource, at offset 0 with length 259. The offsets chain
            ' through the whole file: the next slice starts at 0 + 259 = 259, in
            ' __BuildControluxpnlstoppayment. The third argument, True, marks the slice as
            ' ASCII-only text.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 259, True))
            childLiteral = __BuildControluxRequestDetails()
            parser.AddParsedSubObject(childLiteral)
            ' An inline LiteralControl rather than a resource slice: the closing tags and
            ' whitespace are written directly as a string.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Pattern followed by every Label builder in this file. It creates an empty Label, stores
        ''' it in the page field of the same name so page code can set Text, applies the style-sheet
        ''' skin, and then sets ID. Because Text is never set here, the label renders as an empty
        ''' span until code fills it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblAccountNumber() As Label
            Dim ctrl As New Label()
            uxlblAccountNumber = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblAccountNumber"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblchequenumber() As Label
            Dim ctrl As New Label()
            uxlblchequenumber = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblchequenumber"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxchequebooknumber() As Label
            Dim ctrl As New Label()
            uxchequebooknumber = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxchequebooknumber"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxchequedate() As Label
            Dim ctrl As New Label()
            uxchequedate = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxchequedate"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblchequeissuedto() As Label
            Dim ctrl As New Label()
            uxlblchequeissuedto = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblchequeissuedto"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxchequeamount() As Label
            Dim ctrl As New Label()
            uxchequeamount = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxchequeamount"
            Return ctrl
        End Function

        ''' <summary>
        ''' The status label inside uxpnlstoppayment. It follows the same empty-label pattern and is
        ''' placed after the account, cheque, date, issued-to and amount labels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblPaymentRequestStatus() As Label
            Dim ctrl As New Label()
            uxlblPaymentRequestStatus = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblPaymentRequestStatus"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblspRemarkByBankOfficer() As Label
            Dim ctrl As New Label()
            uxlblspRemarkByBankOfficer = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblspRemarkByBankOfficer"
            Return ctrl
        End Function

        ''' <summary>
        ''' Header style for the grid's first column: centered, with CSS class grid-1. Each of the
        ''' five columns gets its own pair of style helpers, and all five header helpers have these
        ''' same settings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control4(__ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.CssClass = "grid-1"
        End Sub

        ''' <summary>
        ''' Item style for the data cells of the first column: right-aligned with a 1-pixel border.
        ''' All five columns use identical item-style helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control5(__ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Right
            __ctrl.BorderWidth = New Unit(1.0, UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' First grid column: a BoundField that shows each data item's ChequeBookNumber value under
        ''' the header "Cheque Book Number". If a bound data item has no field or property with that
        ''' name, binding throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control3() As BoundField
            Dim field As New BoundField()
            field.HeaderText = "Cheque Book Number"
            field.DataField = "ChequeBookNumber"
            ' Styles are applied to the existing HeaderStyle and ItemStyle objects the BoundField
            ' owns, so the helpers change them in place rather than replacing them.
            __BuildControl__control4(field.HeaderStyle)
            __BuildControl__control5(field.ItemStyle)
            Return field
        End Function

        ''' <summary>
        ''' Appends column 0 to the grid's Columns collection. The order of the calls in
        ''' __BuildControlgrdRangeCheckBook fixes the left-to-right column order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control2(__ctrl As DataControlFieldCollection)
            Dim field As BoundField = __BuildControl__control3()
            __ctrl.Add(field)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control8(__ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.CssClass = "grid-1"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control9(__ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Right
            __ctrl.BorderWidth = New Unit(1.0, UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Column 1: binds ChequeNumber under the header "Cheque Leaf Number", using the same
        ''' centered header and right-aligned, bordered cells as column 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control7() As BoundField
            Dim field As New BoundField()
            field.HeaderText = "Cheque Leaf Number"
            field.DataField = "ChequeNumber"
            __BuildControl__control8(field.HeaderStyle)
            __BuildControl__control9(field.ItemStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control6(__ctrl As DataControlFieldCollection)
            Dim field As BoundField = __BuildControl__control7()
            __ctrl.Add(field)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control12(__ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.CssClass = "grid-1"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control13(__ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Right
            __ctrl.BorderWidth = New Unit(1.0, UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Column 2: binds FromRange. The header text keeps its leading and trailing spaces exactly
        ''' as written, and they are rendered into the header cell as part of the text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control11() As BoundField
            Dim field As New BoundField()
            field.HeaderText = " Cheque Leaf No From "
            field.DataField = "FromRange"
            __BuildControl__control12(field.HeaderStyle)
            __BuildControl__control13(field.ItemStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control10(__ctrl As DataControlFieldCollection)
            Dim field As BoundField = __BuildControl__control11()
            __ctrl.Add(field)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control16(__ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.CssClass = "grid-1"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control17(__ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Right
            __ctrl.BorderWidth = New Unit(1.0, UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Column 3: binds ToRange under the header "Cheque Leaf No To". Together with column 2 it
        ''' gives the first and last leaf numbers of a range, one range per grid row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control15() As BoundField
            Dim field As New BoundField()
            field.HeaderText = "Cheque Leaf No To"
            field.DataField = "ToRange"
            __BuildControl__control16(field.HeaderStyle)
            __BuildControl__control17(field.ItemStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control14(__ctrl As DataControlFieldCollection)
            Dim field As BoundField = __BuildControl__control15()
            __ctrl.Add(field)
        End Sub

        ''' <summary>
        ''' Builds the TextBox inside each grid row's Remarks cell. This runs once for each row that
        ''' instantiates the template, so every row gets a new TextBox with ID uxRemarkRange. The
        ''' row is the naming container, which keeps these identical IDs from clashing in the
        ''' rendered page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control21() As TextBox
            Dim ctrl As New TextBox()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxRemarkRange"
            ' Enabled False renders the input as disabled. The user cannot edit it, and browsers
            ' do not post a disabled field's value back, so the TextBox shows data but never
            ' returns it.
            ctrl.Enabled = False
            ctrl.Width = New Unit(300.0, UnitType.Pixel)
            ' The text is filled only when the row data-binds; a row created from view state on a
            ' postback without rebinding keeps the Text restored from view state instead.
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control21
            Return ctrl
        End Function

        ''' <summary>
        ''' Runs when a grid row data-binds. Eval("Remarks") reads the Remarks field of the row's
        ''' current data item, and it works only while a data-binding call is in progress.
        ''' Convert.ToString turns Nothing and DBNull into an empty string, so rows without a remark
        ''' show an empty box. Any other value is formatted with the current culture, so the text of
        ''' a number or date follows the request's culture.
        ''' </summary>
        Public Sub __DataBinding__control21(sender As Object, e As EventArgs)
            Dim target As TextBox = CType(sender, TextBox)
            target.Text = Convert.ToString(Me.Eval("Remarks"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Template body run for each row. __ctrl is the container the template is instantiated
        ''' into, and the TextBox is placed there between two whitespace literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control20(__ctrl As Control)
            Dim remarkBox As TextBox
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        "))
            remarkBox = __BuildControl__control21()
            parser.AddParsedSubObject(remarkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control22(__ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.CssClass = "grid-1"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control23(__ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Right
            __ctrl.BorderWidth = New Unit(1.0, UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Column 4 is a TemplateField because the remark is shown in a TextBox rather than as
        ''' plain cell text. It uses the same header and item styles as the bound columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control19() As TemplateField
            Dim field As New TemplateField()
            ' CompiledBindableTemplateBuilder receives Nothing as its value-extracting method, so
            ' the binding is one-way. Remarks flows into the TextBox, but no value is read back
            ' from it for updates.
            field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control20), Nothing)
            field.HeaderText = "Remarks"
            __BuildControl__control22(field.HeaderStyle)
            __BuildControl__control23(field.ItemStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control18(__ctrl As DataControlFieldCollection)
            Dim field As TemplateField = __BuildControl__control19()
            __ctrl.Add(field)
        End Sub

        ''' <summary>
        ''' Builds the cheque-range grid and stores it in grdRangeCheckBook. Width is 100 percent of
        ''' its container, and the five columns are appended below in call order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlgrdRangeCheckBook() As GridView
            Dim ctrl As New GridView()
            grdRangeCheckBook = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "grdRangeCheckBook"
            ctrl.Width = New Unit(100.0, UnitType.Percentage)
            ' With AutoGenerateColumns False, only the five declared columns appear, whatever
            ' other fields the data source carries.
            ctrl.AutoGenerateColumns = False
            ' With paging on and PageSize 5, the rows are split into pages of five. For example,
            ' 12 rows give pages of 5, 5 and 2, so three pages with a pager row. Moving between
            ' pages raises PageIndexChanging, and the grid has to be rebound to show the new page.
            ctrl.PageSize = 5
            ctrl.AllowPaging = True
            ' A control with Visible False renders no HTML at all, so the grid stays absent from
            ' the page until code sets it visible.
            ctrl.Visible = False
            __BuildControl__control2(ctrl.Columns)
            __BuildControl__control6(ctrl.Columns)
            __BuildControl__control10(ctrl.Columns)
            __BuildControl__control14(ctrl.Columns)
            __BuildControl__control18(ctrl.Columns)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the uxpnlstoppayment panel. Resource slices alternate with eight labels, and the
        ''' cheque-range grid comes last before the closing fieldset markup. Each slice starts where
        ''' the previous one ended: 259 + 714 = 973, then 973 + 545 = 1518, and so on up to 4791 +
        ''' 365 = 5156, where Panel6 begins. Changing the resource means recomputing every offset
        ''' after the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxpnlstoppayment() As Panel
            Dim ctrl As New Panel()
            uxpnlstoppayment = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxpnlstoppayment"
            Dim childLabel As Label
            Dim childGrid As GridView
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(259, 714, True))
            childLabel = __BuildControluxlblAccountNumber()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(973, 545, True))
            childLabel = __BuildControluxlblchequenumber()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1518, 548, True))
            childLabel = __BuildControluxchequebooknumber()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2066, 541, True))
            childLabel = __BuildControluxchequedate()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2607, 546, True))
            childLabel = __BuildControluxlblchequeissuedto()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3153, 543, True))
            childLabel = __BuildControluxchequeamount()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3696, 544, True))
            childLabel = __BuildControluxlblPaymentRequestStatus()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4240, 551, True))
            childLabel = __BuildControluxlblspRemarkByBankOfficer()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4791, 365, True))
            childGrid = __BuildControlgrdRangeCheckBook()
            parser.AddParsedSubObject(childGrid)
            ' Closes the div and fieldset markup that the earlier slices open around the labels
            ' and grid.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </div>" & vbCrLf & "                                                </div>" & vbCrLf & vbCrLf & "                                            </fieldset>" & vbCrLf & "                                        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' View at MultiView index 1. It wraps uxpnlstoppayment between two whitespace literals, so
        ''' showing this view also shows the panel with its labels and the grid, if the grid is
        ''' visible.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxStopPaymentView() As View
            Dim ctrl As New View()
            uxStopPaymentView = ctrl
            ctrl.ID = "uxStopPaymentView"
            Dim childPanel As Panel
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            childPanel = __BuildControluxpnlstoppayment()
            parser.AddParsedSubObject(childPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' First label of Panel6. It follows the empty-label pattern, and its caption text comes
        ''' from the resource slice placed before it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblcreditAccountName() As Label
            Dim ctrl As New Label()
            uxlblcreditAccountName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblcreditAccountName"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlbldeposittAccountName() As Label
            Dim ctrl As New Label()
            uxlbldeposittAccountName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlbldeposittAccountName"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblpaymentmode() As Label
            Dim ctrl As New Label()
            uxlblpaymentmode = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblpaymentmode"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblamount() As Label
            Dim ctrl As New Label()
            uxlblamount = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblamount"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblfrequency() As Label
            Dim ctrl As New Label()
            uxlblfrequency = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblfrequency"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblpaymentschedule() As Label
            Dim ctrl As New Label()
            uxlblpaymentschedule = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblpaymentschedule"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblNoofpayment() As Label
            Dim ctrl As New Label()
            uxlblNoofpayment = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblNoofpayment"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblstartdate() As Label
            Dim ctrl As New Label()
            uxlblstartdate = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblstartdate"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblfundrequeststatus() As Label
            Dim ctrl As New Label()
            uxlblfundrequeststatus = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblfundrequeststatus"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds Panel6 for uxfundTransferview: nine labels, each preceded by a resource slice,
        ''' with a closing slice at the end. The slices run from offset 5156 to 10301 + 349 = 10650,
        ''' which is where Panel1's first slice starts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPanel6() As Panel
            Dim ctrl As New Panel()
            Panel6 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Panel6"
            Dim childLabel As Label
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5156, 722, True))
            childLabel = __BuildControluxlblcreditAccountName()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5878, 552, True))
            childLabel = __BuildControluxlbldeposittAccountName()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6430, 544, True))
            childLabel = __BuildControluxlblpaymentmode()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6974, 536, True))
            childLabel = __BuildControluxlblamount()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7510, 539, True))
            childLabel = __BuildControluxlblfrequency()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8049, 552, True))
            childLabel = __BuildControluxlblpaymentschedule()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8601, 616, True))
            childLabel = __BuildControluxlblNoofpayment()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9217, 540, True))
            childLabel = __BuildControluxlblstartdate()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9757, 544, True))
            childLabel = __BuildControluxlblfundrequeststatus()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10301, 349, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' View at MultiView index 2, holding only Panel6 between whitespace literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxfundTransferview() As View
            Dim ctrl As New View()
            uxfundTransferview = ctrl
            ctrl.ID = "uxfundTransferview"
            Dim childPanel As Panel
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            childPanel = __BuildControlPanel6()
            parser.AddParsedSubObject(childPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Loan-type label, the first of six labels that Panel1 places after its opening slice at
        ''' offset 10650.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblLoanType() As Label
            Dim ctrl As New Label()
            uxlblLoanType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblLoanType"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxloanAmount() As Label
            Dim ctrl As New Label()
            uxloanAmount = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxloanAmount"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxperiodinmonth() As Label
            Dim ctrl As New Label()
            uxperiodinmonth = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxperiodinmonth"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxexpiryDate() As Label
            Dim ctrl As New Label()
            uxexpiryDate = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxexpiryDate"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxrequeststatus() As Label
            Dim ctrl As New Label()
            uxrequeststatus = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxrequeststatus"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlbllaRemarkByBankOfficer() As Label
            Dim ctrl As New Label()
            uxlbllaRemarkByBankOfficer = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlbllaRemarkByBankOfficer"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds Panel1: six labels between resource slices. Its final slice, 14082 + 349 = 14431,
        ''' ends exactly where Panel2 begins, so the offsets here are tied to Panel2's offsets.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPanel1() As Panel
            Dim ctrl As New Panel()
            Panel1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Panel1"
            Dim childLabel As Label
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10650, 706, True))
            childLabel = __BuildControluxlblLoanType()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11356, 541, True))
            childLabel = __BuildControluxloanAmount()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11897, 547, True))
            childLabel = __BuildControluxperiodinmonth()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12444, 542, True))
            childLabel = __BuildControluxexpiryDate()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12986, 544, True))
            childLabel = __BuildControluxrequeststatus()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13530, 552, True))
            childLabel = __BuildControluxlbllaRemarkByBankOfficer()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14082, 349, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' View at MultiView index 3, holding only Panel1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxLoanApplicationView() As View
            Dim ctrl As New View()
            uxLoanApplicationView = ctrl
            ctrl.ID = "uxLoanApplicationView"
            Dim childPanel As Panel
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            childPanel = __BuildControlPanel1()
            parser.AddParsedSubObject(childPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' First of Panel2's five labels. Its partners are the from-date, to-date, status and
        ''' remark labels that follow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblAccountstatementNumber() As Label
            Dim ctrl As New Label()
            uxlblAccountstatementNumber = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblAccountstatementNumber"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxStatementfromdate() As Label
            Dim ctrl As New Label()
            uxStatementfromdate = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxStatementfromdate"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxStatementtodate() As Label
            Dim ctrl As New Label()
            uxStatementtodate = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxStatementtodate"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblAccountrequesttstatus() As Label
            Dim ctrl As New Label()
            uxlblAccountrequesttstatus = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblAccountrequesttstatus"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblasRemarkByBankOfficer() As Label
            Dim ctrl As New Label()
            uxlblasRemarkByBankOfficer = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblasRemarkByBankOfficer"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds Panel2 with five labels between resource slices, covering offsets 14431 to 17323
        ''' + 349 = 17672. The uxpnlLCAmendmentview panel starts at that offset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPanel2() As Panel
            Dim ctrl As New Panel()
            Panel2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Panel2"
            Dim childLabel As Label
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14431, 721, True))
            childLabel = __BuildControluxlblAccountstatementNumber()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15152, 539, True))
            childLabel = __BuildControluxStatementfromdate()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15691, 537, True))
            childLabel = __BuildControluxStatementtodate()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16228, 544, True))
            childLabel = __BuildControluxlblAccountrequesttstatus()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16772, 551, True))
            childLabel = __BuildControluxlblasRemarkByBankOfficer()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17323, 349, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' View at MultiView index 4, holding only Panel2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxAccountStatementView() As View
            Dim ctrl As New View()
            uxAccountStatementView = ctrl
            ctrl.ID = "uxAccountStatementView"
            Dim childPanel As Panel
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            childPanel = __BuildControlPanel2()
            parser.AddParsedSubObject(childPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblAccNo() As Label
            Dim ctrl As New Label()
            uxlblAccNo = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblAccNo"
            Return ctrl
        End Function

        ''' <summary>
        ''' Keeps its uclbl prefix as an ID, unlike its neighbours. Code must use uclblLCNo, exactly
        ''' as written, to reach this label by field or by FindControl.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluclblLCNo() As Label
            Dim ctrl As New Label()
            uclblLCNo = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uclblLCNo"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblAmendmentDate() As Label
            Dim ctrl As New Label()
            uxlblAmendmentDate = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblAmendmentDate"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblrequeststatus() As Label
            Dim ctrl As New Label()
            uxlblrequeststatus = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblrequeststatus"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlblLCRemark() As Label
            Dim ctrl As New Label()
            uxlblLCRemark = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxlblLCRemark"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the uxpnlLCAmendmentview panel: five labels between resource slices, from offset
        ''' 17672 to 20578 + 349 = 20927, where uxInterBankFDView starts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxpnlLCAmendmentview() As Panel
            Dim ctrl As New Panel()
            uxpnlLCAmendmentview = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxpnlLCAmendmentview"
            Dim childLabel As Label
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17672, 724, True))
            childLabel = __BuildControluxlblAccNo()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18396, 539, True))
            childLabel = __BuildControluclblLCNo()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18935, 544, True))
            childLabel = __BuildControluxlblAmendmentDate()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19479, 546, True))
            childLabel = __BuildControluxlblrequeststatus()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20025, 553, True))
            childLabel = __BuildControluxlblLCRemark()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20578, 349, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' View at MultiView index 5. It holds a panel whose field name ends in "view" but which is
        ''' a Panel, not a View.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxLCAmendmentview() As View
            Dim ctrl As New View()
            uxLCAmendmentview = ctrl
            ctrl.ID = "uxLCAmendmentview"
            Dim childPanel As Panel
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            childPanel = __BuildControluxpnlLCAmendmentview()
            parser.AddParsedSubObject(childPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxInteAccNo() As Label
            Dim ctrl As New Label()
            uxInteAccNo = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxInteAccNo"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxInteCurrency() As Label
            Dim ctrl As New Label()
            uxInteCurrency = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxInteCurrency"
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption cell of the IFSC row, with the text "IFSC Code:". The class and style values are
        ''' set through IAttributeAccessor, so they are written out as raw attributes exactly as
        ''' given. Align puts align="left" on the td.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control25() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "bold")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 180px")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl("IFSC Code:" & vbCrLf & "                                                        "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxIFSCCode() As Label
            Dim ctrl As New Label()
            uxIFSCCode = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxIFSCCode"
            Return ctrl
        End Function

        ''' <summary>
        ''' Value cell of the IFSC row. It holds the uxIFSCCode label between whitespace literals
        ''' and carries no class or width, unlike the caption cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control26() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.Align = "left"
            Dim childLabel As Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            childLabel = __BuildControluxIFSCCode()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            Return cell
        End Function

        ''' <summary>
        ''' Fills the row's cell collection with the caption first and the value second, which is
        ''' their left-to-right order in the rendered tr.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control24(__ctrl As HtmlTableCellCollection)
            Dim labelCell As HtmlTableCell = __BuildControl__control25()
            __ctrl.Add(labelCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control26()
            __ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Builds the IFSC row with class bg1. The row stays in the control tree while hidden, so
        ''' uxIFSCCode can be given a value before the row is shown.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxIFSCRow() As HtmlTableRow
            Dim row As New HtmlTableRow()
            uxIFSCRow = row
            CType(row, IAttributeAccessor).SetAttribute("class", "bg1")
            row.ID = "uxIFSCRow"
            ' A hidden HtmlTableRow renders no tr at all, so the IFSC caption and value appear
            ' only after code sets uxIFSCRow.Visible to True.
            row.Visible = False
            __BuildControl__control24(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxInteBank() As Label
            Dim ctrl As New Label()
            uxInteBank = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxInteBank"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxInteBranch() As Label
            Dim ctrl As New Label()
            uxInteBranch = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxInteBranch"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxInteBenefiNo() As Label
            Dim ctrl As New Label()
            uxInteBenefiNo = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxInteBenefiNo"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxInteAmount() As Label
            Dim ctrl As New Label()
            uxInteAmount = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxInteAmount"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxInteIsProcessed() As Label
            Dim ctrl As New Label()
            uxInteIsProcessed = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxInteIsProcessed"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxInteRequestStatus() As Label
            Dim ctrl As New Label()
            uxInteRequestStatus = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxInteRequestStatus"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxInteRemarks() As Label
            Dim ctrl As New Label()
            uxInteRemarks = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxInteRemarks"
            Return ctrl
        End Function

        ''' <summary>
        ''' View at MultiView index 6. Unlike the earlier views, it has no wrapping Panel: slices,
        ''' labels, inline literals and the hidden uxIFSCRow are its direct children. uxInteAccNo
        ''' and uxInteCurrency share one cell, separated only by a whitespace literal. uxIFSCRow is
        ''' placed between that cell's row and the slice at 21623.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxInterBankFDView() As View
            Dim ctrl As New View()
            uxInterBankFDView = ctrl
            ctrl.ID = "uxInterBankFDView"
            Dim childLabel As Label
            Dim childRow As HtmlTableRow
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20927, 696, True))
            childLabel = __BuildControluxInteAccNo()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            childLabel = __BuildControluxInteCurrency()
            parser.AddParsedSubObject(childLabel)
            ' Closes the cell and row holding the account and currency labels, so the IFSC row
            ' that follows is added as a sibling row in the same table.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        </td>" & vbCrLf & "                                                    </tr>" & vbCrLf & "                                                    "))
            childRow = __BuildControluxIFSCRow()
            parser.AddParsedSubObject(childRow)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21623, 389, True))
            childLabel = __BuildControluxInteBank()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22012, 513, True))
            childLabel = __BuildControluxInteBranch()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22525, 527, True))
            childLabel = __BuildControluxInteBenefiNo()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23052, 510, True))
            childLabel = __BuildControluxInteAmount()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23562, 514, True))
            childLabel = __BuildControluxInteIsProcessed()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24076, 518, True))
            childLabel = __BuildControluxInteRequestStatus()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24594, 523, True))
            childLabel = __BuildControluxInteRemarks()
            parser.AddParsedSubObject(childLabel)
            ' The last slice, 25117 + 325 = 25442, ends where uxIntraBankView's first slice
            ' begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25117, 325, True))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxintraAccNo() As Label
            Dim ctrl As New Label()
            uxintraAccNo = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxintraAccNo"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxIntraCurrency() As Label
            Dim ctrl As New Label()
            uxIntraCurrency = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxIntraCurrency"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxintraBenifiNo() As Label
            Dim ctrl As New Label()
            uxintraBenifiNo = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxintraBenifiNo"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxIntraBenefi() As Label
            Dim ctrl As New Label()
            uxIntraBenefi = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxIntraBenefi"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxintraAmount() As Label
            Dim ctrl As New Label()
            uxintraAmount = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxintraAmount"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxIntraIsprocessed() As Label
            Dim ctrl As New Label()
            uxIntraIsprocessed = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxIntraIsprocessed"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxintrareqstatus() As Label
            Dim ctrl As New Label()
            uxintrareqstatus = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxintrareqstatus"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxintraremarks() As Label
            Dim ctrl As New Label()
            uxintraremarks = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxintraremarks"
            Return ctrl
        End Function

        ''' <summary>
        ''' View at MultiView index 7, also built without a Panel. Two pairs of labels share a cell,
        ''' each separated only by whitespace: uxintraAccNo with uxIntraCurrency, and
        ''' uxintraBenifiNo with uxIntraBenefi. Slices run from 25442 to 28728 + 325 = 29053.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxIntraBankView() As View
            Dim ctrl As New View()
            uxIntraBankView = ctrl
            ctrl.ID = "uxIntraBankView"
            Dim childLabel As Label
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25442, 696, True))
            childLabel = __BuildControluxintraAccNo()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            childLabel = __BuildControluxIntraCurrency()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26138, 525, True))
            childLabel = __BuildControluxintraBenifiNo()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            childLabel = __BuildControluxIntraBenefi()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26663, 510, True))
            childLabel = __BuildControluxintraAmount()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27173, 514, True))
            childLabel = __BuildControluxIntraIsprocessed()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27687, 518, True))
            childLabel = __BuildControluxintrareqstatus()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28205, 523, True))
            childLabel = __BuildControluxintraremarks()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28728, 325, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' First of the eighteen labels in uxWireRequestView. They all use the uxw prefix, so their
        ''' IDs stay distinct from similarly named labels in other views.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblAccountNo() As Label
            Dim ctrl As New Label()
            uxwlblAccountNo = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblAccountNo"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblRemittersName() As Label
            Dim ctrl As New Label()
            uxwlblRemittersName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblRemittersName"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblAmountofTransfer() As Label
            Dim ctrl As New Label()
            uxwlblAmountofTransfer = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblAmountofTransfer"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblTransferAmount() As Label
            Dim ctrl As New Label()
            uxwlblTransferAmount = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblTransferAmount"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblCurrency() As Label
            Dim ctrl As New Label()
            uxwlblCurrency = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblCurrency"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblIntermediaryBank() As Label
            Dim ctrl As New Label()
            uxwlblIntermediaryBank = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblIntermediaryBank"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblSwiftCode() As Label
            Dim ctrl As New Label()
            uxwlblSwiftCode = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblSwiftCode"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblBenifiaryatIntermediary() As Label
            Dim ctrl As New Label()
            uxwlblBenifiaryatIntermediary = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblBenifiaryatIntermediary"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblBeneficiaryName() As Label
            Dim ctrl As New Label()
            uxwlblBeneficiaryName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblBeneficiaryName"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblBeneficiarysBank() As Label
            Dim ctrl As New Label()
            uxwlblBeneficiarysBank = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblBeneficiarysBank"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblBeneficiaryAccNo() As Label
            Dim ctrl As New Label()
            uxwlblBeneficiaryAccNo = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblBeneficiaryAccNo"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblswiftmadotory() As Label
            Dim ctrl As New Label()
            uxwlblswiftmadotory = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblswiftmadotory"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblDestinationCountry() As Label
            Dim ctrl As New Label()
            uxwlblDestinationCountry = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblDestinationCountry"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblIBAN() As Label
            Dim ctrl As New Label()
            uxwlblIBAN = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblIBAN"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblPaymentDetails() As Label
            Dim ctrl As New Label()
            uxwlblPaymentDetails = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblPaymentDetails"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwlblChargesPaidBy() As Label
            Dim ctrl As New Label()
            uxwlblChargesPaidBy = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwlblChargesPaidBy"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwStatusText() As Label
            Dim ctrl As New Label()
            uxwStatusText = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwStatusText"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxwInteRemarks() As Label
            Dim ctrl As New Label()
            uxwInteRemarks = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxwInteRemarks"
            Return ctrl
        End Function

        ''' <summary>
        ''' View at MultiView index 8, with no Panel. Nineteen resource slices alternate with
        ''' eighteen labels, starting at offset 29053 and ending at 38674 + 329 = 39003, where
        ''' Panel3's first slice begins.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxWireRequestView() As View
            Dim ctrl As New View()
            uxWireRequestView = ctrl
            ctrl.ID = "uxWireRequestView"
            Dim childLabel As Label
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29053, 685, True))
            childLabel = __BuildControluxwlblAccountNo()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29738, 516, True))
            childLabel = __BuildControluxwlblRemittersName()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30254, 520, True))
            childLabel = __BuildControluxwlblAmountofTransfer()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30774, 517, True))
            childLabel = __BuildControluxwlblTransferAmount()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31291, 510, True))
            childLabel = __BuildControluxwlblCurrency()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31801, 519, True))
            childLabel = __BuildControluxwlblIntermediaryBank()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32320, 516, True))
            childLabel = __BuildControluxwlblSwiftCode()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32836, 609, True))
            childLabel = __BuildControluxwlblBenifiaryatIntermediary()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33445, 518, True))
            childLabel = __BuildControluxwlblBeneficiaryName()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33963, 520, True))
            childLabel = __BuildControluxwlblBeneficiarysBank()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34483, 530, True))
            childLabel = __BuildControluxwlblBeneficiaryAccNo()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35013, 541, True))
            childLabel = __BuildControluxwlblswiftmadotory()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35554, 521, True))
            childLabel = __BuildControluxwlblDestinationCountry()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36075, 523, True))
            childLabel = __BuildControluxwlblIBAN()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36598, 517, True))
            childLabel = __BuildControluxwlblPaymentDetails()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37115, 516, True))
            childLabel = __BuildControluxwlblChargesPaidBy()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37631, 518, True))
            childLabel = __BuildControluxwStatusText()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38149, 525, True))
            childLabel = __BuildControluxwInteRemarks()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38674, 329, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' First label of Panel3, shown after the opening slice at offset 39003.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxDepAccType() As Label
            Dim ctrl As New Label()
            uxDepAccType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxDepAccType"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxCurrType() As Label
            Dim ctrl As New Label()
            uxCurrType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxCurrType"
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption cell, "Account Statement Frequency:", of the first optional row in Panel3. Its
        ''' 250-pixel width matches the other Panel3 caption cells; the IFSC caption cell is 180
        ''' pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control28() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "bold")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 250px")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl("Account Statement Frequency:" & vbCrLf & "                                                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxAccStaFrequency() As Label
            Dim ctrl As New Label()
            uxAccStaFrequency = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxAccStaFrequency"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control29() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.Align = "left"
            Dim childLabel As Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
            childLabel = __BuildControluxAccStaFrequency()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control27(__ctrl As HtmlTableCellCollection)
            Dim labelCell As HtmlTableCell = __BuildControl__control28()
            __ctrl.Add(labelCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control29()
            __ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Optional row with class bg2, while the other optional rows of Panel3 use bg1. Like them,
        ''' it starts hidden and renders nothing until made visible.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxAccfreqRow() As HtmlTableRow
            Dim row As New HtmlTableRow()
            uxAccfreqRow = row
            CType(row, IAttributeAccessor).SetAttribute("class", "bg2")
            row.ID = "uxAccfreqRow"
            ' Hidden rows stay in the tree, so uxAccStaFrequency can be filled first and the row
            ' shown afterwards, in either order within the same request.
            row.Visible = False
            __BuildControl__control27(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control31() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "bold")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 250px")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl("Is check Book Required?:" & vbCrLf & "                                                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxChqBookReq() As Label
            Dim ctrl As New Label()
            uxChqBookReq = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxChqBookReq"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control32() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.Align = "left"
            Dim childLabel As Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
            childLabel = __BuildControluxChqBookReq()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control30(__ctrl As HtmlTableCellCollection)
            Dim labelCell As HtmlTableCell = __BuildControl__control31()
            __ctrl.Add(labelCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control32()
            __ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Optional row for the cheque-book answer label uxChqBookReq. It is hidden by default and
        ''' built the same way as the other caption and value rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxChequeBookRow() As HtmlTableRow
            Dim row As New HtmlTableRow()
            uxChequeBookRow = row
            CType(row, IAttributeAccessor).SetAttribute("class", "bg1")
            row.ID = "uxChequeBookRow"
            row.Visible = False
            __BuildControl__control30(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control34() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "bold")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 250px")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl("Linked Checking Account No.:" & vbCrLf & "                                                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxLinkAcc() As Label
            Dim ctrl As New Label()
            uxLinkAcc = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxLinkAcc"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control35() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.Align = "left"
            Dim childLabel As Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
            childLabel = __BuildControluxLinkAcc()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control33(__ctrl As HtmlTableCellCollection)
            Dim labelCell As HtmlTableCell = __BuildControl__control34()
            __ctrl.Add(labelCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control35()
            __ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Optional row for the linked account label uxLinkAcc. It is hidden by default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxlinkRow() As HtmlTableRow
            Dim row As New HtmlTableRow()
            uxlinkRow = row
            CType(row, IAttributeAccessor).SetAttribute("class", "bg1")
            row.ID = "uxlinkRow"
            row.Visible = False
            __BuildControl__control33(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control37() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "bold")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 250px")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl("Period In Months:" & vbCrLf & "                                                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxPeriod() As Label
            Dim ctrl As New Label()
            uxPeriod = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxPeriod"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control38() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.Align = "left"
            Dim childLabel As Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
            childLabel = __BuildControluxPeriod()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control36(__ctrl As HtmlTableCellCollection)
            Dim labelCell As HtmlTableCell = __BuildControl__control37()
            __ctrl.Add(labelCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control38()
            __ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Optional row for uxPeriod, hidden by default. Its caption cell reads "Period In
        ''' Months:".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxPeriodRow() As HtmlTableRow
            Dim row As New HtmlTableRow()
            uxPeriodRow = row
            CType(row, IAttributeAccessor).SetAttribute("class", "bg1")
            row.ID = "uxPeriodRow"
            row.Visible = False
            __BuildControl__control36(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control40() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "bold")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 250px")
            cell.Align = "left"
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl("Deposit Amount:" & vbCrLf & "                                                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxDepositeAmount() As Label
            Dim ctrl As New Label()
            uxDepositeAmount = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxDepositeAmount"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control41() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.Align = "left"
            Dim childLabel As Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
            childLabel = __BuildControluxDepositeAmount()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control39(__ctrl As HtmlTableCellCollection)
            Dim labelCell As HtmlTableCell = __BuildControl__control40()
            __ctrl.Add(labelCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control41()
            __ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Optional row for uxDepositeAmount, hidden by default. It is the last of the five
        ''' optional rows, just before the status slice at 40285.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxDepAmtRow() As HtmlTableRow
            Dim row As New HtmlTableRow()
            uxDepAmtRow = row
            CType(row, IAttributeAccessor).SetAttribute("class", "bg1")
            row.ID = "uxDepAmtRow"
            row.Visible = False
            __BuildControl__control39(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxStatus() As Label
            Dim ctrl As New Label()
            uxStatus = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxStatus"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxRemarksBankOfficer() As Label
            Dim ctrl As New Label()
            uxRemarksBankOfficer = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxRemarksBankOfficer"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxRemarksUser() As Label
            Dim ctrl As New Label()
            uxRemarksUser = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxRemarksUser"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds Panel3. After the uxDepAccType and uxCurrType labels, an inline literal closes
        ''' their row, and then the five optional rows are added: uxAccfreqRow, uxChequeBookRow,
        ''' uxlinkRow, uxPeriodRow and uxDepAmtRow. All five start hidden, so each must be shown
        ''' separately, and any left hidden produce no markup. Status and remark labels follow
        ''' between slices, ending at 41807 + 349 = 42156.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPanel3() As Panel
            Dim ctrl As New Panel()
            Panel3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Panel3"
            Dim childLabel As Label
            Dim childRow As HtmlTableRow
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39003, 738, True))
            childLabel = __BuildControluxDepAccType()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39741, 544, True))
            childLabel = __BuildControluxCurrType()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                        </tr>" & vbCrLf & "                                                        "))
            childRow = __BuildControluxAccfreqRow()
            parser.AddParsedSubObject(childRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            childRow = __BuildControluxChequeBookRow()
            parser.AddParsedSubObject(childRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                        "))
            childRow = __BuildControluxlinkRow()
            parser.AddParsedSubObject(childRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            childRow = __BuildControluxPeriodRow()
            parser.AddParsedSubObject(childRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            childRow = __BuildControluxDepAmtRow()
            parser.AddParsedSubObject(childRow)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40285, 421, True))
            childLabel = __BuildControluxStatus()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40706, 553, True))
            childLabel = __BuildControluxRemarksBankOfficer()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(41259, 548, True))
            childLabel = __BuildControluxRemarksUser()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(41807, 349, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' View at MultiView index 9 and the last view. It holds only Panel3, followed by a run of
        ''' blank lines.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxDepositeApplicationView() As View
            Dim ctrl As New View()
            uxDepositeApplicationView = ctrl
            ctrl.ID = "uxDepositeApplicationView"
            Dim childPanel As Panel
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                        "))
            childPanel = __BuildControlPanel3()
            parser.AddParsedSubObject(childPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "                                        " & vbCrLf & "                                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the MultiView. MultiView accepts only View children and drops the whitespace
        ''' literals added between them, so the ten views get indexes 0 (uxchequereuestView) through
        ''' 9 (uxDepositeApplicationView) in the order added. ActiveViewIndex is not set here and
        ''' defaults to -1, so no view renders until code selects one. Inserting a view in this list
        ''' shifts the index of every view after it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxRequestMV() As MultiView
            Dim ctrl As New MultiView()
            ' The field is assigned before any child view is built, so uxRequestMV already points
            ' at this MultiView while its views are being added.
            uxRequestMV = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxRequestMV"
            Dim childView As View
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            childView = __BuildControluxchequereuestView()
            parser.AddParsedSubObject(childView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            childView = __BuildControluxStopPaymentView()
            parser.AddParsedSubObject(childView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            childView = __BuildControluxfundTransferview()
            parser.AddParsedSubObject(childView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            childView = __BuildControluxLoanApplicationView()
            parser.AddParsedSubObject(childView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            childView = __BuildControluxAccountStatementView()
            parser.AddParsedSubObject(childView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    " & vbCrLf & "                                    "))
            childView = __BuildControluxLCAmendmentview()
            parser.AddParsedSubObject(childView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                    "))
            childView = __BuildControluxInterBankFDView()
            parser.AddParsedSubObject(childView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & vbCrLf & "                                    "))
            childView = __BuildControluxIntraBankView()
            parser.AddParsedSubObject(childView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                    " & vbCrLf & vbCrLf & "                                    "))
            childView = __BuildControluxWireRequestView()
            parser.AddParsedSubObject(childView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    " & vbCrLf & vbCrLf & "                                    "))
            childView = __BuildControluxDepositeApplicationView()
            parser.AddParsedSubObject(childView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds uxPanelLoanApplication with a 1-pixel border. Its only child is whitespace, so
        ''' even when visible it renders an empty bordered div unless code adds content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxPanelLoanApplication() As Panel
            Dim ctrl As New Panel()
            uxPanelLoanApplication = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxPanelLoanApplication"
            ' Starts hidden, so neither the div nor its border is rendered until code sets Visible
            ' to True.
            ctrl.Visible = False
            Dim parser As IParserAccessor
            ctrl.BorderWidth = New Unit(1.0, UnitType.Pixel)
            parser = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption Literal with fixed Text. In uxPanelAccountStatement each fixed caption sits in a
        ''' 180-pixel cell, followed by a value Literal that starts empty: uxAccountNumber,
        ''' uxCustomerAccountStatement, uxFromDate, uxTodate, uxStatusAccountStatement and
        ''' uxRemarkByBankOfficer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxAccountNo() As Literal
            Dim ctrl As New Literal()
            uxAccountNo = ctrl
            ctrl.ID = "uxAccountNo"
            ctrl.Text = "Account Number :"
            Return ctrl
        End Function

        ''' <summary>
        ''' Value Literal for the account number. It has no Text until code sets it, and its Text is
        ''' written without HTML encoding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxAccountNumber() As Literal
            Dim ctrl As New Literal()
            uxAccountNumber = ctrl
            ctrl.ID = "uxAccountNumber"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxCustomerName1() As Literal
            Dim ctrl As New Literal()
            uxCustomerName1 = ctrl
            ctrl.ID = "uxCustomerName1"
            ctrl.Text = "Customer Name :"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxCustomerAccountStatement() As Literal
            Dim ctrl As New Literal()
            uxCustomerAccountStatement = ctrl
            ctrl.ID = "uxCustomerAccountStatement"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxFromDateLiteral0() As Literal
            Dim ctrl As New Literal()
            uxFromDateLiteral0 = ctrl
            ctrl.ID = "uxFromDateLiteral0"
            ctrl.Text = "From Date :"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxFromDate() As Literal
            Dim ctrl As New Literal()
            uxFromDate = ctrl
            ctrl.ID = "uxFromDate"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxToDateLiteral0() As Literal
            Dim ctrl As New Literal()
            uxToDateLiteral0 = ctrl
            ctrl.ID = "uxToDateLiteral0"
            ctrl.Text = "To Date :"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxTodate() As Literal
            Dim ctrl As New Literal()
            uxTodate = ctrl
            ctrl.ID = "uxTodate"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxStatus1() As Literal
            Dim ctrl As New Literal()
            uxStatus1 = ctrl
            ctrl.ID = "uxStatus1"
            ctrl.Text = "Status  :"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxStatusAccountStatement() As Literal
            Dim ctrl As New Literal()
            uxStatusAccountStatement = ctrl
            ctrl.ID = "uxStatusAccountStatement"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxRemarkByBankOfficerliteral() As Literal
            Dim ctrl As New Literal()
            uxRemarkByBankOfficerliteral = ctrl
            ctrl.ID = "uxRemarkByBankOfficerliteral"
            ctrl.Text = "Remark By BankOfficer  :"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxRemarkByBankOfficer() As Literal
            Dim ctrl As New Literal()
            uxRemarkByBankOfficer = ctrl
            ctrl.ID = "uxRemarkByBankOfficer"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds uxPanelAccountStatement: one table of six caption and value pairs. Inline
        ''' literals close each caption cell and open the value cell. Five resource slices of 278
        ''' characters each sit between the pairs, at offsets 42156, 42434, 42712, 42990 and 43268,
        ''' each the previous offset plus 278. The last one ends at 43546, where the content
        ''' template's slice begins.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControluxPanelAccountStatement() As Panel
            Dim ctrl As New Panel()
            uxPanelAccountStatement = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxPanelAccountStatement"
            ' Starts hidden, like uxPanelLoanApplication, so the whole table is left out of the
            ' page until code shows the panel.
            ctrl.Visible = False
            ctrl.BorderStyle = BorderStyle.Solid
            Dim childLiteral As Literal
            Dim parser As IParserAccessor
            ' The border width is 0 pixels, so the Solid border style draws no visible border.
            ctrl.BorderWidth = New Unit(0.0, UnitType.Pixel)
            parser = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <table style=""width: 100%"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 180px"" align=""left"">" & vbCrLf & "                                                "))
            childLiteral = __BuildControluxAccountNo()
            parser.AddParsedSubObject(childLiteral)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            childLiteral = __BuildControluxAccountNumber()
            parser.AddParsedSubObject(childLiteral)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42156, 278, True))
            childLiteral = __BuildControluxCustomerName1()
            parser.AddParsedSubObject(childLiteral)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            childLiteral = __BuildControluxCustomerAccountStatement()
            parser.AddParsedSubObject(childLiteral)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42434, 278, True))
            childLiteral = __BuildControluxFromDateLiteral0()
            parser.AddParsedSubObject(childLiteral)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            childLiteral = __BuildControluxFromDate()
            parser.AddParsedSubObject(childLiteral)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42712, 278, True))
            childLiteral = __BuildControluxToDateLiteral0()
            parser.AddParsedSubObject(childLiteral)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            childLiteral = __BuildControluxTodate()
            parser.AddParsedSubObject(childLiteral)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42990, 278, True))
            childLiteral = __BuildControluxStatus1()
            parser.AddParsedSubObject(childLiteral)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            childLiteral = __BuildControluxStatusAccountStatement()
            parser.AddParsedSubObject(childLiteral)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43268, 278, True))
            childLiteral = __BuildControluxRemarkByBankOfficerliteral()
            parser.AddParsedSubObject(childLiteral)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            childLiteral = __BuildControluxRemarkByBankOfficer()
            parser.AddParsedSubObject(childLiteral)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & vbCrLf & "                                    </table>" & vbCrLf & "                                "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the CPH_HelpDesk content. It adds the slice at 43546 (length 604), the "Request
        ''' Id:" caption and the drop-down in one table row, the MultiView, and then the two hidden
        ''' panels, each in its own row, before the closing table, div and fieldset tags. The master
        ''' page instantiates this template, and the fields these builders assign stay unset until
        ''' it does.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControlContent1(__ctrl As Control)
            Dim requestIdLiteral As Literal
            Dim requestIdList As DropDownList
            Dim requestView As MultiView
            Dim childPanel As Panel
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43546, 604, True))
            requestIdLiteral = __BuildControluxRequestId()
            parser.AddParsedSubObject(requestIdLiteral)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            "))
            requestIdList = __BuildControluxdpRequestId()
            parser.AddParsedSubObject(requestIdList)
            ' Closes the table that holds the caption and drop-down, so the MultiView renders
            ' below that row and not inside it.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & vbCrLf & "                                "))
            requestView = __BuildControluxRequestMV()
            parser.AddParsedSubObject(requestView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
            childPanel = __BuildControluxPanelLoanApplication()
            parser.AddParsedSubObject(childPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
            childPanel = __BuildControluxPanelAccountStatement()
            parser.AddParsedSubObject(childPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                </div>" & vbCrLf & "            </fieldset>" & vbCrLf & "        </div>" & vbCrLf & "    </div>" & vbCrLf))
        End Sub

        ''' <summary>
        ''' Sets page-level properties and registers the content template. MasterPageFile and Theme
        ''' may only be changed before the PreInit stage ends, and assigning them here, during
        ''' FrameworkInitialize, comes earlier than that. Title sets the page title to "Request
        ''' Status".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControlTree(__ctrl As allrequeststatus_aspx)
            __ctrl.MasterPageFile = "~/HelpDesk.master"
            __ctrl.Title = "Request Status"
            __ctrl.Theme = "bank_theme1"
            ' Called before the content template is registered, so culture settings it makes are
            ' in place before any content control is built.
            Me.InitializeCulture()
            ' The key "CPH_HelpDesk" must match a ContentPlaceHolder ID in the master page; if it
            ' does not, the framework throws when it applies the master. The template is stored
            ' now and instantiated later by the master page.
            Me.AddContentTemplate("CPH_HelpDesk", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As IParserAccessor = __ctrl
            ' A page with a master page may contain only Content and whitespace at its top level,
            ' so this single line break is the only other child allowed here.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        ''' <summary>
        ''' Runs for each request. Base initialization comes first, then the string resource
        ''' pointer, then the control tree, then the file dependencies, then request validation. The
        ''' resource pointer must be set before __BuildControlTree, because every resource-based
        ''' literal reads from it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Points this instance at the shared resource, starting at offset 0, which is the
            ' origin for every hard-coded offset in the builders.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Registers the shared dependency list with this request, so changes to any of the
            ' eight listed files are tracked for the page's cached output.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation for this request. Form, query string and cookie values
            ' are checked when those collections are read, and values that look like markup raise
            ' HttpRequestValidationException.
            Me.Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns a constant, so every instance reports the same value. The framework treats it as
        ''' the hash of this page's control hierarchy.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -911105768
        End Function

        ''' <summary>
        ''' IHttpHandler entry point for each request to this page. The base implementation runs the
        ''' whole page life cycle, including FrameworkInitialize and the master page's instantiation
        ''' of the content template.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
