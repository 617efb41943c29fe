Option Strict On
Option Explicit On

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class inquiry_aspx
        Inherits Global.Inquiry
        Implements System.Web.SessionState.IRequiresSessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Inquiry.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(9) As String
                dependencies(0) = "~/UserControls/VerticalMenu.ascx"
                dependencies(1) = "~/HelpDesk.master"
                dependencies(2) = "~/UserControls/HorizontalMenu.ascx"
                dependencies(3) = "~/Inquiry.aspx.vb"
                dependencies(4) = "~/Inquiry.aspx"
                dependencies(5) = "~/UserControls/HorizontalMenu.ascx.vb"
                dependencies(6) = "~/UserControls/VerticalMenu.ascx.vb"
                dependencies(7) = "~/UserControls/PELRAVIADatePicker.ascx.vb"
                dependencies(8) = "~/UserControls/PelraviaDatePicker.ascx"
                dependencies(9) = "~/HelpDesk.master.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxTitle() As System.Web.UI.WebControls.Label
            Dim label As New System.Web.UI.WebControls.Label()
            Me.uxTitle = label
            label.TemplateControl = Me
            label.ApplyStyleSheetSkin(Me)
            label.ID = "uxTitle"
            label.Text = "Inquiry"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxLC() As System.Web.UI.WebControls.RadioButton
            Dim radio As New System.Web.UI.WebControls.RadioButton()
            Me.uxLC = radio
            radio.TemplateControl = Me
            radio.ApplyStyleSheetSkin(Me)
            radio.AutoPostBack = True
            radio.GroupName = "Product"
            radio.ID = "uxLC"
            radio.Text = "Letter Of Credit"
            Return radio
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxSG() As System.Web.UI.WebControls.RadioButton
            Dim radio As New System.Web.UI.WebControls.RadioButton()
            Me.uxSG = radio
            radio.TemplateControl = Me
            radio.ApplyStyleSheetSkin(Me)
            radio.AutoPostBack = True
            radio.GroupName = "Product"
            radio.ID = "uxSG"
            radio.Text = "Shipping Guarantee"
            Return radio
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBG() As System.Web.UI.WebControls.RadioButton
            Dim radio As New System.Web.UI.WebControls.RadioButton()
            Me.uxBG = radio
            radio.TemplateControl = Me
            radio.ApplyStyleSheetSkin(Me)
            radio.AutoPostBack = True
            radio.GroupName = "Product"
            radio.ID = "uxBG"
            radio.Text = "Bank Guarantee"
            Return radio
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxSystemID() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxSystemID = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxSystemID"
            textBox.MaxLength = 9
            CType(textBox, System.Web.UI.IAttributeAccessor).SetAttribute("onKeyPress", "return MaskNumeric(event);")
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxReferenceNo() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxReferenceNo = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxReferenceNo"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBeneficiary() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxBeneficiary = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxBeneficiary"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxCurrencyCode() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxCurrencyCode = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxCurrencyCode"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxFromLastShipmentDate() As Global.ASP.usercontrols_tssipldatepicker_ascx
            Dim picker As New Global.ASP.usercontrols_tssipldatepicker_ascx()
            Me.uxFromLastShipmentDate = picker
            picker.InitializeAsUserControl(Me.Page)
            picker.ID = "uxFromLastShipmentDate"
            Return picker
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxToLastShipmentDate() As Global.ASP.usercontrols_tssipldatepicker_ascx
            Dim picker As New Global.ASP.usercontrols_tssipldatepicker_ascx()
            Me.uxToLastShipmentDate = picker
            picker.InitializeAsUserControl(Me.Page)
            picker.ID = "uxToLastShipmentDate"
            Return picker
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxSearch() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.uxSearch = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "uxSearch"
            button.CssClass = "submit"
            button.Text = "Search"
            button.Width = New System.Web.UI.WebControls.Unit(75.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxCancel() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.uxCancel = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "uxCancel"
            button.CausesValidation = False
            button.CssClass = "submit"
            button.Text = "Clear"
            button.Width = New System.Web.UI.WebControls.Unit(75.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control5() As System.Web.UI.WebControls.ImageButton
            Dim imageButton As New System.Web.UI.WebControls.ImageButton()
            imageButton.TemplateControl = Me
            imageButton.ApplyStyleSheetSkin(Me)
            imageButton.ID = "uximg_history"
            imageButton.ImageUrl = "~/Images/history.jpg"
            AddHandler imageButton.DataBinding, AddressOf Me.__DataBinding__control5
            Return imageButton
        End Function

        Public Sub __DataBinding__control5(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
            target.CommandName = System.Convert.ToString(Me.Eval("SYSTEMId"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control4(ByVal __ctrl As System.Web.UI.Control)
            Dim imageButton As System.Web.UI.WebControls.ImageButton
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            "))
            imageButton = Me.__BuildControl__control5()
            parser.AddParsedSubObject(imageButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control6(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control7(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control3() As System.Web.UI.WebControls.TemplateField
            Dim field As New System.Web.UI.WebControls.TemplateField()
            field.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control4), Nothing)
            field.HeaderText = "History"
            Me.__BuildControl__control6(field.ItemStyle)
            Me.__BuildControl__control7(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control10() As System.Web.UI.WebControls.ImageButton
            Dim imageButton As New System.Web.UI.WebControls.ImageButton()
            imageButton.TemplateControl = Me
            imageButton.ApplyStyleSheetSkin(Me)
            imageButton.ID = "uximg_details"
            imageButton.ImageUrl = "~/Images/details.jpg"
            AddHandler imageButton.DataBinding, AddressOf Me.__DataBinding__control10
            Return imageButton
        End Function

        Public Sub __DataBinding__control10(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
            target.CommandName = System.Convert.ToString(Me.Eval("SYSTEMId"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control9(ByVal __ctrl As System.Web.UI.Control)
            Dim imageButton As System.Web.UI.WebControls.ImageButton
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            "))
            imageButton = Me.__BuildControl__control10()
            parser.AddParsedSubObject(imageButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control11(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control12(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control8() As System.Web.UI.WebControls.TemplateField
            Dim field As New System.Web.UI.WebControls.TemplateField()
            field.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control9), Nothing)
            field.HeaderText = "Details"
            Me.__BuildControl__control11(field.ItemStyle)
            Me.__BuildControl__control12(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control14(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control15(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control13() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "SYSTEMId"
            field.HeaderText = "System Id"
            Me.__BuildControl__control14(field.ItemStyle)
            Me.__BuildControl__control15(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control17(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control18(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control16() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "LCReferenceNo"
            field.HeaderText = "Reference No"
            Me.__BuildControl__control17(field.ItemStyle)
            Me.__BuildControl__control18(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control20(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control21(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control19() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "BeneficiaryName"
            field.HeaderText = "Beneficiary"
            Me.__BuildControl__control20(field.ItemStyle)
            Me.__BuildControl__control21(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control23(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control24(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control22() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "Amount"
            field.HeaderText = "Amount"
            field.DataFormatString = "{0:#0.00}"
            Me.__BuildControl__control23(field.ItemStyle)
            Me.__BuildControl__control24(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control26(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control27(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control25() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "currencyCode"
            field.HeaderText = "Currency Code"
            Me.__BuildControl__control26(field.ItemStyle)
            Me.__BuildControl__control27(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control29(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control30(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control28() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "LcDate"
            field.HeaderText = "Issue Date"
            Me.__BuildControl__control29(field.ItemStyle)
            Me.__BuildControl__control30(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control32(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control33(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control31() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "lastshipmentdate"
            field.HeaderText = "Shipment Date"
            Me.__BuildControl__control32(field.ItemStyle)
            Me.__BuildControl__control33(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control35(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control36(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control34() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "LcStatus"
            field.HeaderText = "Status"
            Me.__BuildControl__control35(field.ItemStyle)
            Me.__BuildControl__control36(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control2(ByVal __ctrl As System.Web.UI.WebControls.DataControlFieldCollection)
            Dim historyField As System.Web.UI.WebControls.TemplateField = Me.__BuildControl__control3()
            __ctrl.Add(historyField)
            Dim detailsField As System.Web.UI.WebControls.TemplateField = Me.__BuildControl__control8()
            __ctrl.Add(detailsField)
            Dim systemIdField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control13()
            __ctrl.Add(systemIdField)
            Dim referenceNoField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control16()
            __ctrl.Add(referenceNoField)
            Dim beneficiaryField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control19()
            __ctrl.Add(beneficiaryField)
            Dim amountField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control22()
            __ctrl.Add(amountField)
            Dim currencyField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control25()
            __ctrl.Add(currencyField)
            Dim issueDateField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control28()
            __ctrl.Add(issueDateField)
            Dim shipmentDateField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control31()
            __ctrl.Add(shipmentDateField)
            Dim statusField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control34()
            __ctrl.Add(statusField)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxLCInquiryGrid() As System.Web.UI.WebControls.GridView
            Dim grid As New System.Web.UI.WebControls.GridView()
            Me.uxLCInquiryGrid = grid
            grid.SkinID = "GridView"
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "uxLCInquiryGrid"
            grid.AllowPaging = True
            grid.AutoGenerateColumns = False
            grid.Width = New System.Web.UI.WebControls.Unit(760.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control2(grid.Columns)
            Return grid
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxGridPanel() As System.Web.UI.WebControls.Panel
            Dim panel As New System.Web.UI.WebControls.Panel()
            Me.uxGridPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "uxGridPanel"
            panel.Visible = False
            Dim grid As System.Web.UI.WebControls.GridView
            Dim parser As System.Web.UI.IParserAccessor = panel
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 365, True))
            grid = Me.__BuildControluxLCInquiryGrid()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </fieldset>"))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxLCInquiryView() As System.Web.UI.WebControls.View
            Dim view As New System.Web.UI.WebControls.View()
            Me.uxLCInquiryView = view
            view.ID = "uxLCInquiryView"
            Dim systemIdBox, referenceNoBox, beneficiaryBox, currencyCodeBox As System.Web.UI.WebControls.TextBox
            Dim fromDatePicker, toDatePicker As Global.ASP.usercontrols_tssipldatepicker_ascx
            Dim searchButton, cancelButton As System.Web.UI.WebControls.Button
            Dim gridPanel As System.Web.UI.WebControls.Panel
            Dim parser As System.Web.UI.IParserAccessor = view
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(365, 875, True))
            systemIdBox = Me.__BuildControluxSystemID()
            parser.AddParsedSubObject(systemIdBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1240, 343, True))
            referenceNoBox = Me.__BuildControluxReferenceNo()
            parser.AddParsedSubObject(referenceNoBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1583, 417, True))
            beneficiaryBox = Me.__BuildControluxBeneficiary()
            parser.AddParsedSubObject(beneficiaryBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2000, 330, True))
            currencyCodeBox = Me.__BuildControluxCurrencyCode()
            parser.AddParsedSubObject(currencyCodeBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2330, 447, True))
            fromDatePicker = Me.__BuildControluxFromLastShipmentDate()
            parser.AddParsedSubObject(fromDatePicker)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2777, 338, True))
            toDatePicker = Me.__BuildControluxToLastShipmentDate()
            parser.AddParsedSubObject(toDatePicker)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3115, 806, True))
            searchButton = Me.__BuildControluxSearch()
            parser.AddParsedSubObject(searchButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
            cancelButton = Me.__BuildControluxCancel()
            parser.AddParsedSubObject(cancelButton)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3921, 473, True))
            gridPanel = Me.__BuildControluxGridPanel()
            parser.AddParsedSubObject(gridPanel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return view
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxSGSystemId() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxSGSystemId = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxSGSystemId"
            textBox.MaxLength = 9
            CType(textBox, System.Web.UI.IAttributeAccessor).SetAttribute("onKeyPress", "return MaskNumeric(event);")
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxSgApplicantName() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxSgApplicantName = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxSgApplicantName"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxSgShipperName() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxSgShipperName = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxSgShipperName"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxSgShipperCompName() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxSgShipperCompName = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxSgShipperCompName"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxSgVoyageFlightNo() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxSgVoyageFlightNo = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxSgVoyageFlightNo"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxSgCurrencyCode() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxSgCurrencyCode = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxSgCurrencyCode"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxFromSgShipmentDate() As Global.ASP.usercontrols_tssipldatepicker_ascx
            Dim picker As New Global.ASP.usercontrols_tssipldatepicker_ascx()
            Me.uxFromSgShipmentDate = picker
            picker.InitializeAsUserControl(Me.Page)
            picker.ID = "uxFromSgShipmentDate"
            Return picker
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxToSgShipmentDate() As Global.ASP.usercontrols_tssipldatepicker_ascx
            Dim picker As New Global.ASP.usercontrols_tssipldatepicker_ascx()
            Me.uxToSgShipmentDate = picker
            picker.InitializeAsUserControl(Me.Page)
            picker.ID = "uxToSgShipmentDate"
            Return picker
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxSgSearch() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.uxSgSearch = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "uxSgSearch"
            button.CssClass = "submit"
            button.Text = "Search"
            button.Width = New System.Web.UI.WebControls.Unit(75.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxSgClear() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.uxSgClear = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "uxSgClear"
            button.CausesValidation = False
            button.CssClass = "submit"
            button.Text = "Clear"
            button.Width = New System.Web.UI.WebControls.Unit(75.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control40() As System.Web.UI.WebControls.ImageButton
            Dim imageButton As New System.Web.UI.WebControls.ImageButton()
            imageButton.TemplateControl = Me
            imageButton.ApplyStyleSheetSkin(Me)
            imageButton.ID = "uximg_sghistory"
            imageButton.ImageUrl = "~/Images/history.jpg"
            AddHandler imageButton.DataBinding, AddressOf Me.__DataBinding__control40
            Return imageButton
        End Function

        Public Sub __DataBinding__control40(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
            target.CommandName = System.Convert.ToString(Me.Eval("SYSTEMId"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control39(ByVal __ctrl As System.Web.UI.Control)
            Dim imageButton As System.Web.UI.WebControls.ImageButton
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            "))
            imageButton = Me.__BuildControl__control40()
            parser.AddParsedSubObject(imageButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control41(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control42(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control38() As System.Web.UI.WebControls.TemplateField
            Dim field As New System.Web.UI.WebControls.TemplateField()
            field.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control39), Nothing)
            field.HeaderText = "History"
            Me.__BuildControl__control41(field.ItemStyle)
            Me.__BuildControl__control42(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control45() As System.Web.UI.WebControls.ImageButton
            Dim imageButton As New System.Web.UI.WebControls.ImageButton()
            imageButton.TemplateControl = Me
            imageButton.ApplyStyleSheetSkin(Me)
            imageButton.ID = "uximg_sgdetails"
            imageButton.ImageUrl = "~/Images/details.jpg"
            AddHandler imageButton.DataBinding, AddressOf Me.__DataBinding__control45
            Return imageButton
        End Function

        Public Sub __DataBinding__control45(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
            target.CommandName = System.Convert.ToString(Me.Eval("SYSTEMId"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control44(ByVal __ctrl As System.Web.UI.Control)
            Dim imageButton As System.Web.UI.WebControls.ImageButton
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            "))
            imageButton = Me.__BuildControl__control45()
            parser.AddParsedSubObject(imageButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control46(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control47(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control43() As System.Web.UI.WebControls.TemplateField
            Dim field As New System.Web.UI.WebControls.TemplateField()
            field.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control44), Nothing)
            field.HeaderText = "Details"
            Me.__BuildControl__control46(field.ItemStyle)
            Me.__BuildControl__control47(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control49(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control50(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control48() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "SYSTEMId"
            field.HeaderText = "System Id"
            Me.__BuildControl__control49(field.ItemStyle)
            Me.__BuildControl__control50(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control52(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control53(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control51() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "ApplicantName"
            field.HeaderText = "Applicant Name"
            Me.__BuildControl__control52(field.ItemStyle)
            Me.__BuildControl__control53(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control55(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control56(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control54() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "ShipperName"
            field.HeaderText = "Shipper Name"
            Me.__BuildControl__control55(field.ItemStyle)
            Me.__BuildControl__control56(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control58(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control59(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control57() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "SgStatus"
            field.HeaderText = "Status"
            Me.__BuildControl__control58(field.ItemStyle)
            Me.__BuildControl__control59(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control61(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control62(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control60() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "ShippingCompanyName"
            field.HeaderText = "Shipping Company Name"
            Me.__BuildControl__control61(field.ItemStyle)
            Me.__BuildControl__control62(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control64(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control65(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control63() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "GoodsAmount"
            field.DataFormatString = "{0:#0.00}"
            field.HeaderText = "Goods Amount"
            Me.__BuildControl__control64(field.ItemStyle)
            Me.__BuildControl__control65(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control67(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control68(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control66() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "GoodsCurrency"
            field.HeaderText = "Currency Code"
            Me.__BuildControl__control67(field.ItemStyle)
            Me.__BuildControl__control68(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control70(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control71(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control69() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "ShippingDocumentNo"
            field.HeaderText = "Shipping Document No"
            Me.__BuildControl__control70(field.ItemStyle)
            Me.__BuildControl__control71(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control73(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control74(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control72() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "ShipmentDate"
            field.HeaderText = "Shipment Date"
            Me.__BuildControl__control73(field.ItemStyle)
            Me.__BuildControl__control74(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control37(ByVal __ctrl As System.Web.UI.WebControls.DataControlFieldCollection)
            Dim historyField As System.Web.UI.WebControls.TemplateField = Me.__BuildControl__control38()
            __ctrl.Add(historyField)
            Dim detailsField As System.Web.UI.WebControls.TemplateField = Me.__BuildControl__control43()
            __ctrl.Add(detailsField)
            Dim systemIdField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control48()
            __ctrl.Add(systemIdField)
            Dim applicantField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control51()
            __ctrl.Add(applicantField)
            Dim shipperField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control54()
            __ctrl.Add(shipperField)
            Dim statusField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control57()
            __ctrl.Add(statusField)
            Dim shippingCompanyField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control60()
            __ctrl.Add(shippingCompanyField)
            Dim goodsAmountField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control63()
            __ctrl.Add(goodsAmountField)
            Dim goodsCurrencyField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control66()
            __ctrl.Add(goodsCurrencyField)
            Dim documentNoField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control69()
            __ctrl.Add(documentNoField)
            Dim shipmentDateField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control72()
            __ctrl.Add(shipmentDateField)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxGridSgInquiry() As System.Web.UI.WebControls.GridView
            Dim grid As New System.Web.UI.WebControls.GridView()
            Me.uxGridSgInquiry = grid
            grid.SkinID = "GridView"
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "uxGridSgInquiry"
            grid.AllowPaging = True
            grid.AutoGenerateColumns = False
            grid.Width = New System.Web.UI.WebControls.Unit(760.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control37(grid.Columns)
            Return grid
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxsgPanel() As System.Web.UI.WebControls.Panel
            Dim panel As New System.Web.UI.WebControls.Panel()
            Me.uxsgPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "uxsgPanel"
            panel.Visible = False
            Dim grid As System.Web.UI.WebControls.GridView
            Dim parser As System.Web.UI.IParserAccessor = panel
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4394, 367, True))
            grid = Me.__BuildControluxGridSgInquiry()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </fieldset>"))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxSGInquiryView() As System.Web.UI.WebControls.View
            Dim view As New System.Web.UI.WebControls.View()
            Me.uxSGInquiryView = view
            view.ID = "uxSGInquiryView"
            Dim systemIdBox As System.Web.UI.WebControls.TextBox
            Dim clearButton As System.Web.UI.WebControls.Button
            Dim sgPanel As System.Web.UI.WebControls.Panel
            Dim applicantBox, shipperBox, shipperCompanyBox, voyageFlightBox, currencyCodeBox As System.Web.UI.WebControls.TextBox
            Dim fromDatePicker, toDatePicker As Global.ASP.usercontrols_tssipldatepicker_ascx
            Dim searchButton As System.Web.UI.WebControls.Button
            Dim parser As System.Web.UI.IParserAccessor = view
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4761, 876, True))
            systemIdBox = Me.__BuildControluxSGSystemId()
            parser.AddParsedSubObject(systemIdBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5637, 345, True))
            applicantBox = Me.__BuildControluxSgApplicantName()
            parser.AddParsedSubObject(applicantBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5982, 418, True))
            shipperBox = Me.__BuildControluxSgShipperName()
            parser.AddParsedSubObject(shipperBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6400, 337, True))
            shipperCompanyBox = Me.__BuildControluxSgShipperCompName()
            parser.AddParsedSubObject(shipperCompanyBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6737, 422, True))
            voyageFlightBox = Me.__BuildControluxSgVoyageFlightNo()
            parser.AddParsedSubObject(voyageFlightBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7159, 330, True))
            currencyCodeBox = Me.__BuildControluxSgCurrencyCode()
            parser.AddParsedSubObject(currencyCodeBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7489, 424, True))
            fromDatePicker = Me.__BuildControluxFromSgShipmentDate()
            parser.AddParsedSubObject(fromDatePicker)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7913, 333, True))
            toDatePicker = Me.__BuildControluxToSgShipmentDate()
            parser.AddParsedSubObject(toDatePicker)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8246, 807, True))
            searchButton = Me.__BuildControluxSgSearch()
            parser.AddParsedSubObject(searchButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
            clearButton = Me.__BuildControluxSgClear()
            parser.AddParsedSubObject(clearButton)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9053, 473, True))
            sgPanel = Me.__BuildControluxsgPanel()
            parser.AddParsedSubObject(sgPanel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return view
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgSystemId() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxBgSystemId = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxBgSystemId"
            textBox.MaxLength = 9
            CType(textBox, System.Web.UI.IAttributeAccessor).SetAttribute("onKeyPress", "return MaskNumeric(event);")
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgApplicantName() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxBgApplicantName = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxBgApplicantName"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgBeneficiary() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxBgBeneficiary = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxBgBeneficiary"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgNo() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxBgNo = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxBgNo"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgPurpose() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxBgPurpose = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxBgPurpose"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgCurrencyCode() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Me.uxBgCurrencyCode = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.CssClass = "input"
            textBox.ID = "uxBgCurrencyCode"
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgFromSanctionDate() As Global.ASP.usercontrols_tssipldatepicker_ascx
            Dim picker As New Global.ASP.usercontrols_tssipldatepicker_ascx()
            Me.uxBgFromSanctionDate = picker
            picker.InitializeAsUserControl(Me.Page)
            picker.ID = "uxBgFromSanctionDate"
            Return picker
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgToSanctionDate() As Global.ASP.usercontrols_tssipldatepicker_ascx
            Dim picker As New Global.ASP.usercontrols_tssipldatepicker_ascx()
            Me.uxBgToSanctionDate = picker
            picker.InitializeAsUserControl(Me.Page)
            picker.ID = "uxBgToSanctionDate"
            Return picker
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgFromExpiryDate() As Global.ASP.usercontrols_tssipldatepicker_ascx
            Dim picker As New Global.ASP.usercontrols_tssipldatepicker_ascx()
            Me.uxBgFromExpiryDate = picker
            picker.InitializeAsUserControl(Me.Page)
            picker.ID = "uxBgFromExpiryDate"
            Return picker
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgToExpiryDate() As Global.ASP.usercontrols_tssipldatepicker_ascx
            Dim picker As New Global.ASP.usercontrols_tssipldatepicker_ascx()
            Me.uxBgToExpiryDate = picker
            picker.InitializeAsUserControl(Me.Page)
            picker.ID = "uxBgToExpiryDate"
            Return picker
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgSearch() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.uxBgSearch = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "uxBgSearch"
            button.CssClass = "submit"
            button.Text = "Search"
            button.Width = New System.Web.UI.WebControls.Unit(75.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlUxBgClear() As System.Web.UI.WebControls.Button
            Dim button As New System.Web.UI.WebControls.Button()
            Me.UxBgClear = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "UxBgClear"
            button.CausesValidation = False
            button.CssClass = "submit"
            button.Text = "Clear"
            button.Width = New System.Web.UI.WebControls.Unit(75.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control78() As System.Web.UI.WebControls.ImageButton
            Dim imageButton As New System.Web.UI.WebControls.ImageButton()
            imageButton.TemplateControl = Me
            imageButton.ApplyStyleSheetSkin(Me)
            imageButton.ID = "uximg_bghistory"
            imageButton.ImageUrl = "~/Images/history.jpg"
            AddHandler imageButton.DataBinding, AddressOf Me.__DataBinding__control78
            Return imageButton
        End Function

        Public Sub __DataBinding__control78(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
            target.CommandName = System.Convert.ToString(Me.Eval("SYSTEMId"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control77(ByVal __ctrl As System.Web.UI.Control)
            Dim imageButton As System.Web.UI.WebControls.ImageButton
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            "))
            imageButton = Me.__BuildControl__control78()
            parser.AddParsedSubObject(imageButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control79(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control80(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control76() As System.Web.UI.WebControls.TemplateField
            Dim field As New System.Web.UI.WebControls.TemplateField()
            field.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control77), Nothing)
            field.HeaderText = "History"
            Me.__BuildControl__control79(field.ItemStyle)
            Me.__BuildControl__control80(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control83() As System.Web.UI.WebControls.ImageButton
            Dim imageButton As New System.Web.UI.WebControls.ImageButton()
            imageButton.TemplateControl = Me
            imageButton.ApplyStyleSheetSkin(Me)
            imageButton.ID = "uximg_bgdetails"
            imageButton.ImageUrl = "~/Images/details.jpg"
            AddHandler imageButton.DataBinding, AddressOf Me.__DataBinding__control83
            Return imageButton
        End Function

        Public Sub __DataBinding__control83(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
            target.CommandName = System.Convert.ToString(Me.Eval("SYSTEMId"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control82(ByVal __ctrl As System.Web.UI.Control)
            Dim imageButton As System.Web.UI.WebControls.ImageButton
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            "))
            imageButton = Me.__BuildControl__control83()
            parser.AddParsedSubObject(imageButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control84(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control85(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control81() As System.Web.UI.WebControls.TemplateField
            Dim field As New System.Web.UI.WebControls.TemplateField()
            field.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control82), Nothing)
            field.HeaderText = "Details"
            Me.__BuildControl__control84(field.ItemStyle)
            Me.__BuildControl__control85(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control87(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control88(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control86() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "SYSTEMId"
            field.HeaderText = "System Id"
            Me.__BuildControl__control87(field.ItemStyle)
            Me.__BuildControl__control88(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control90(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control91(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control89() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "ApplicantName"
            field.HeaderText = "Applicant Name"
            Me.__BuildControl__control90(field.ItemStyle)
            Me.__BuildControl__control91(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control93(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control94(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control92() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "Beneficiary"
            field.HeaderText = "Beneficiary"
            Me.__BuildControl__control93(field.ItemStyle)
            Me.__BuildControl__control94(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control96(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control97(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control95() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "BgStatus"
            field.HeaderText = "Status"
            Me.__BuildControl__control96(field.ItemStyle)
            Me.__BuildControl__control97(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control99(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control100(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control98() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "BGNo"
            field.HeaderText = "BG Number"
            Me.__BuildControl__control99(field.ItemStyle)
            Me.__BuildControl__control100(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control102(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control103(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control101() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "Purpose"
            field.HeaderText = "Purpose"
            Me.__BuildControl__control102(field.ItemStyle)
            Me.__BuildControl__control103(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control105(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control106(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control104() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "GuranteeAmount"
            field.DataFormatString = "{0:#0.00}"
            field.HeaderText = "Amount"
            Me.__BuildControl__control105(field.ItemStyle)
            Me.__BuildControl__control106(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control108(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control109(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control107() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "CurrencyCode"
            field.HeaderText = "Currency Code"
            Me.__BuildControl__control108(field.ItemStyle)
            Me.__BuildControl__control109(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control111(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control112(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control110() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "SanctionDate"
            field.HeaderText = "Sanction Date"
            Me.__BuildControl__control111(field.ItemStyle)
            Me.__BuildControl__control112(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control114(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control115(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "grid-1"
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control113() As System.Web.UI.WebControls.BoundField
            Dim field As New System.Web.UI.WebControls.BoundField()
            field.DataField = "ExpiryDate"
            field.HeaderText = "ExpiryDate"
            Me.__BuildControl__control114(field.ItemStyle)
            Me.__BuildControl__control115(field.HeaderStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control75(ByVal __ctrl As System.Web.UI.WebControls.DataControlFieldCollection)
            Dim historyField As System.Web.UI.WebControls.TemplateField = Me.__BuildControl__control76()
            __ctrl.Add(historyField)
            Dim detailsField As System.Web.UI.WebControls.TemplateField = Me.__BuildControl__control81()
            __ctrl.Add(detailsField)
            Dim systemIdField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control86()
            __ctrl.Add(systemIdField)
            Dim applicantField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control89()
            __ctrl.Add(applicantField)
            Dim beneficiaryField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control92()
            __ctrl.Add(beneficiaryField)
            Dim statusField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control95()
            __ctrl.Add(statusField)
            Dim bgNoField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control98()
            __ctrl.Add(bgNoField)
            Dim purposeField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control101()
            __ctrl.Add(purposeField)
            Dim amountField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control104()
            __ctrl.Add(amountField)
            Dim currencyField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control107()
            __ctrl.Add(currencyField)
            Dim sanctionDateField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control110()
            __ctrl.Add(sanctionDateField)
            Dim expiryDateField As System.Web.UI.WebControls.BoundField = Me.__BuildControl__control113()
            __ctrl.Add(expiryDateField)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgInquiryGrid() As System.Web.UI.WebControls.GridView
            Dim grid As New System.Web.UI.WebControls.GridView()
            Me.uxBgInquiryGrid = grid
            grid.SkinID = "GridView"
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "uxBgInquiryGrid"
            grid.AllowPaging = True
            grid.AutoGenerateColumns = False
            grid.Width = New System.Web.UI.WebControls.Unit(760.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control75(grid.Columns)
            Return grid
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBgPanel() As System.Web.UI.WebControls.Panel
            Dim panel As New System.Web.UI.WebControls.Panel()
            Me.uxBgPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "uxBgPanel"
            panel.Visible = False
            Dim grid As System.Web.UI.WebControls.GridView
            Dim parser As System.Web.UI.IParserAccessor = panel
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9526, 363, True))
            grid = Me.__BuildControluxBgInquiryGrid()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </fieldset>"))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxBGInquiryView() As System.Web.UI.WebControls.View
            Dim view As New System.Web.UI.WebControls.View()
            Me.uxBGInquiryView = view
            view.ID = "uxBGInquiryView"
            Dim systemIdBox As System.Web.UI.WebControls.TextBox
            Dim toExpiryPicker As Global.ASP.usercontrols_tssipldatepicker_ascx
            Dim searchButton, clearButton As System.Web.UI.WebControls.Button
            Dim bgPanel As System.Web.UI.WebControls.Panel
            Dim applicantBox, beneficiaryBox, bgNoBox, purposeBox, currencyCodeBox As System.Web.UI.WebControls.TextBox
            Dim fromSanctionPicker, toSanctionPicker, fromExpiryPicker As Global.ASP.usercontrols_tssipldatepicker_ascx
            Dim parser As System.Web.UI.IParserAccessor = view
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9889, 872, True))
            systemIdBox = Me.__BuildControluxBgSystemId()
            parser.AddParsedSubObject(systemIdBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10761, 345, True))
            applicantBox = Me.__BuildControluxBgApplicantName()
            parser.AddParsedSubObject(applicantBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11106, 417, True))
            beneficiaryBox = Me.__BuildControluxBgBeneficiary()
            parser.AddParsedSubObject(beneficiaryBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11523, 338, True))
            bgNoBox = Me.__BuildControluxBgNo()
            parser.AddParsedSubObject(bgNoBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11861, 413, True))
            purposeBox = Me.__BuildControluxBgPurpose()
            parser.AddParsedSubObject(purposeBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12274, 330, True))
            currencyCodeBox = Me.__BuildControluxBgCurrencyCode()
            parser.AddParsedSubObject(currencyCodeBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12604, 424, True))
            fromSanctionPicker = Me.__BuildControluxBgFromSanctionDate()
            parser.AddParsedSubObject(fromSanctionPicker)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13028, 333, True))
            toSanctionPicker = Me.__BuildControluxBgToSanctionDate()
            parser.AddParsedSubObject(toSanctionPicker)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13361, 422, True))
            fromExpiryPicker = Me.__BuildControluxBgFromExpiryDate()
            parser.AddParsedSubObject(fromExpiryPicker)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13783, 331, True))
            toExpiryPicker = Me.__BuildControluxBgToExpiryDate()
            parser.AddParsedSubObject(toExpiryPicker)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14114, 819, True))
            searchButton = Me.__BuildControluxBgSearch()
            parser.AddParsedSubObject(searchButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
            clearButton = Me.__BuildControlUxBgClear()
            parser.AddParsedSubObject(clearButton)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14933, 473, True))
            bgPanel = Me.__BuildControluxBgPanel()
            parser.AddParsedSubObject(bgPanel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return view
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControluxInquiryMultiview() As System.Web.UI.WebControls.MultiView
            Dim multiView As New System.Web.UI.WebControls.MultiView()
            Me.uxInquiryMultiview = multiView
            multiView.TemplateControl = Me
            multiView.ID = "uxInquiryMultiview"
            Dim lcView, sgView, bgView As System.Web.UI.WebControls.View
            Dim parser As System.Web.UI.IParserAccessor = multiView
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            lcView = Me.__BuildControluxLCInquiryView()
            parser.AddParsedSubObject(lcView)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            sgView = Me.__BuildControluxSGInquiryView()
            parser.AddParsedSubObject(sgView)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            bgView = Me.__BuildControluxBGInquiryView()
            parser.AddParsedSubObject(bgView)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return multiView
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim titleLabel As System.Web.UI.WebControls.Label
            Dim lcRadio, sgRadio, bgRadio As System.Web.UI.WebControls.RadioButton
            Dim multiView As System.Web.UI.WebControls.MultiView
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15406, 593, True))
            titleLabel = Me.__BuildControluxTitle()
            parser.AddParsedSubObject(titleLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        </tr>" & vbCrLf & "        </table>" & vbCrLf & "    </div>" & vbCrLf & "    <div style=""font-weight: bold; font-size: 15px;"">" & vbCrLf & "        <table width=""100%;"">" & vbCrLf & "            <tr>" & vbCrLf & "                <td>" & vbCrLf & "                    <b>" & vbCrLf & "                        "))
            lcRadio = Me.__BuildControluxLC()
            parser.AddParsedSubObject(lcRadio)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</b>" & vbCrLf & "                </td>" & vbCrLf & "                <td>" & vbCrLf & "                    <b>" & vbCrLf & "                        "))
            sgRadio = Me.__BuildControluxSG()
            parser.AddParsedSubObject(sgRadio)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</b>" & vbCrLf & "                </td>" & vbCrLf & "                <td>" & vbCrLf & "                    <b>" & vbCrLf & "                        "))
            bgRadio = Me.__BuildControluxBG()
            parser.AddParsedSubObject(bgRadio)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</b>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    </div>" & vbCrLf & "    "))
            multiView = Me.__BuildControluxInquiryMultiview()
            parser.AddParsedSubObject(multiView)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "         var _bgpage=""BG/BGApplication.aspx?"" " & vbCrLf & "         var _sgpage=""SG/SGApplication.aspx?""" & vbCrLf & "         var _page=""LCApplication.aspx?""" & vbCrLf & vbCrLf & "    </script>" & vbCrLf & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As inquiry_aspx)
            __ctrl.MasterPageFile = "~/HelpDesk.master"
            __ctrl.Title = "Untitled Page"
            __ctrl.Theme = "bank_theme1"
            Me.InitializeCulture()
            Me.AddContentTemplate("CPH_HelpDesk", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return -547134033
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
