' Serves an enquiry page with three searches (LC, SG, BG), each shown in its own view of one
' MultiView that the radio buttons switch between. Each Search button checks its date-range boxes,
' then calls a Load method. The Load method queries the help-desk web service with the session's
' account id, the filter boxes and SessionHelper.SelectedAccountOrgElementId, and binds the
' returned DataSet to that view's grid. Paging handlers set the new page index and rerun the same
' Load, so every page change queries the service again. Row binding points each row's image
' buttons at the shared detail and history pages. Load methods rethrow errors, and the event
' handlers catch them and show them through MessageBox.
#Region " Imports "

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Pelravia.UserControls
Imports Pelravia.WebLibrary

#End Region

Partial Class Inquiry
    Inherits System.Web.UI.Page
#Region ""
#Region "PAGE_LOAD"
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Setup runs only on the first request, so postbacks keep the user's entered filters
            ' and the chosen view.
            If Not IsPostBack Then

                ' All eight date boxes across the three views start empty, which the Search
                ' handlers read as "no date filter".
                uxFromLastShipmentDate.Text = ""
                uxToLastShipmentDate.Text = ""
                uxFromSgShipmentDate.Text = ""
                uxToSgShipmentDate.Text = ""
                uxBgFromExpiryDate.Text = ""
                uxBgFromSanctionDate.Text = ""
                uxBgToExpiryDate.Text = ""
                uxBgToSanctionDate.Text = ""


                '***** SET DEFAULT RADIO BUTTON CHECKED *****
                uxLC.Checked = True

                '***** SET DEFAULT MULTIVIEW ACTIVE VIEW TO LC *****
                uxInquiryMultiview.SetActiveView(uxLCInquiryView)
                ' IsImport is kept in session here, but LoadLCInquiry reads it straight from the
                ' query string on each search.
                If Request.QueryString("IsImport") IsNot Nothing Then
                    Session.Add("IsImport", Request.QueryString("IsImport"))
                    ' Only the exact value "1" keeps the radio buttons. Any other value hides all
                    ' three, leaving the user locked on the LC view set just above.
                    If Request.QueryString("IsImport") = "1" Then
                        uxTitle.Text = "Enquiry"
                    Else
                        uxTitle.Text = "Export Enquiry Letter Of Credit"
                        uxSG.Visible = False
                        uxBG.Visible = False
                        uxLC.Visible = False
                    End If
                Else
                    ' With no IsImport parameter, the page looks the same as the "1" case.
                    uxTitle.Text = "Enquiry"
                End If
            End If
        Catch ex As Exception
            ' Any setup failure is shown to the user instead of ending the request with an error
            ' page.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region
#End Region

#Region "LC INQUIRY"

#Region "LOAD INQUIRY"

    ''' <summary>
    ''' Load inquiry as per the search criteria
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadLCInquiry()
        ' Runs the LC search with the current text-box values, so Search and paging both query
        ' with whatever the boxes hold at that moment.
        Dim dsInquiry As DataSet
        Try
            Dim helpDeskClient As New MelleLio.WsHelpDesk.Proxy.RequestClient
            ' Text filters are trimmed but the two shipment dates are sent as typed. An empty date
            ' box is passed as an empty string, which means no range.
            dsInquiry = helpDeskClient.Load_LCInquiry(Session("HelpDesk_AccountId"), Request.QueryString("IsImport"), uxSystemID.Text.Trim(), uxReferenceNo.Text.Trim(), uxBeneficiary.Text.Trim(), uxCurrencyCode.Text.Trim(), uxFromLastShipmentDate.Text, uxToLastShipmentDate.Text, SessionHelper.SelectedAccountOrgElementId)
            ' If the service returns Nothing, the grid, the panel and the messages are all left as
            ' they were.
            If dsInquiry IsNot Nothing Then
                ' Only the first table of the DataSet is checked for rows.
                If dsInquiry.Tables(0).Rows.Count > 0 Then

                    uxLCInquiryGrid.DataSource = dsInquiry
                    uxLCInquiryGrid.DataBind()

                    uxGridPanel.Visible = True
                Else
                    ' The empty result is still bound, so rows from an earlier search do not stay
                    ' behind the hidden panel.
                    uxLCInquiryGrid.DataSource = dsInquiry
                    uxLCInquiryGrid.DataBind()

                    uxGridPanel.Visible = False
                    MessageBox.Show("Record does not exists.")
                End If
            End If
        Catch ex As Exception
            ' Rethrown so the calling event handler reports it.
            Throw ex
        End Try
    End Sub

#End Region

#Region "EVENT"

    ''' <summary>
    ''' Lc button search click 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Sub uxSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxSearch.Click
        Try


            ' A date range needs both ends or neither. These two checks reject a half-filled pair
            ' before any date parsing happens.
            If uxFromLastShipmentDate.Text <> String.Empty And uxToLastShipmentDate.Text = String.Empty Then
                MessageBox.Show("Select To Last Shipment Date ", MessageBox.eMessageType.Err)
                Return
            End If

            If uxFromLastShipmentDate.Text = String.Empty And uxToLastShipmentDate.Text <> String.Empty Then
                MessageBox.Show("Select From Last Shipment Date ", MessageBox.eMessageType.Err)
                Return
            End If

            ' Both boxes are known to be filled here. CDate parses with the server culture, and
            ' text it cannot read throws, which is caught below and shown as a message.
            If uxFromLastShipmentDate.Text <> "" Then
                ' Only a strictly later From date is rejected. For example, From 10/05 with To
                ' 01/05 fails, while equal dates pass as a one-day range.
                If CDate(uxFromLastShipmentDate.Text) > CDate(uxToLastShipmentDate.Text) Then
                    MessageBox.Show("To Last Shipment Date should be greater than From Last Shipment Date", MessageBox.eMessageType.Err)
                    Return
                End If
            End If
            LoadLCInquiry()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' LC Reset Search
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Sub uxCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxCancel.Click
        Try
            ' Clears the four LC text filters. The date boxes are text boxes cleared by hand on
            ' the next two lines.
            PageHelper.ResetControls(eControlState.Clear, uxBeneficiary, uxCurrencyCode, uxReferenceNo, uxSystemID)
            uxFromLastShipmentDate.Text = ""
            uxToLastShipmentDate.Text = ""
            MessageBox.Show("")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region

#Region "LC INQUIRY GRID"
    ''' <summary>
    ''' LC Pagaing Changing
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Sub uxLCInquiryGrid_PageIndexChanging(ByVal sender As Object, _
                                            ByVal e As System.Web.UI.WebControls.GridViewPageEventArgs) _
        Handles uxLCInquiryGrid.PageIndexChanging

        Try
            ' The page index must be set before reloading, because DataBind inside LoadLCInquiry
            ' renders the page the grid holds. If the filters were edited without pressing Search,
            ' the new page reflects the edited filters.
            uxLCInquiryGrid.PageIndex = e.NewPageIndex
            LoadLCInquiry()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Protected Sub uxLCInquiryGrid_RowDataBound(ByVal sender As Object, _
                                             ByVal e As System.Web.UI.WebControls.GridViewRowEventArgs) _
        Handles uxLCInquiryGrid.RowDataBound
        Try
            ' Header, footer and pager rows have no image buttons, so only data rows are wired.
            If (e.Row.RowType = DataControlRowType.DataRow) Then
                ' If the template lacks either control, FindControl returns Nothing and setting
                ' PostBackUrl throws, which the Catch below shows to the user.
                Dim imgLcDetailImgBtn As ImageButton = DirectCast(e.Row.FindControl("uximg_details"), ImageButton)
                Dim imgLcHistoryImgBtn As ImageButton = DirectCast(e.Row.FindControl("uximg_history"), ImageButton)

                ' Each button's CommandName is used as the record id in the link. The LC links use
                ' the query key "id".
                imgLcHistoryImgBtn.PostBackUrl = "LCInquiryHistory.aspx?id=" + imgLcHistoryImgBtn.CommandName
                imgLcDetailImgBtn.PostBackUrl = "LCInquiryDetails.aspx?id=" + imgLcDetailImgBtn.CommandName

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' To validate the date parameter from last shipment date
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShipmetDateValidation()
        Try

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Runs the SG search the same way as LoadLCInquiry but without IsImport. Only the two shipment
    ''' dates are trimmed here, and the other filters are sent as typed.
    ''' </summary>
    Private Sub LoadSGInquiry()
        Dim dsInquiry As DataSet
        Try
            Dim helpDeskClient As New MelleLio.WsHelpDesk.Proxy.RequestClient
            dsInquiry = helpDeskClient.Load_SGInquiry(Session("HelpDesk_AccountId"), uxSGSystemId.Text, uxSgApplicantName.Text, _
                                                uxSgShipperName.Text, uxSgVoyageFlightNo.Text, uxSgShipperCompName.Text, _
                                                uxSgCurrencyCode.Text, uxFromSgShipmentDate.Text.Trim(), uxToSgShipmentDate.Text.Trim(), SessionHelper.SelectedAccountOrgElementId)
            If dsInquiry IsNot Nothing Then
                ' An empty result is bound as well and the panel is hidden, matching the LC
                ' behaviour.
                If dsInquiry.Tables(0).Rows.Count > 0 Then
                    uxGridSgInquiry.DataSource = dsInquiry
                    uxGridSgInquiry.DataBind()
                    uxsgPanel.Visible = True
                Else
                    uxGridSgInquiry.DataSource = dsInquiry
                    uxGridSgInquiry.DataBind()
                    uxsgPanel.Visible = False
                    MessageBox.Show("Record does not exists.")
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when a radio is being unchecked, so each handler switches views
    ''' only for the radio that became checked.
    ''' </summary>
    Protected Sub uxSG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxSG.CheckedChanged
        Try
            If uxSG.Checked Then
                uxInquiryMultiview.SetActiveView(uxSGInquiryView)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Protected Sub uxLC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxLC.CheckedChanged
        Try
            If uxLC.Checked Then
                uxInquiryMultiview.SetActiveView(uxLCInquiryView)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Protected Sub uxBG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxBG.CheckedChanged
        Try
            If uxBG.Checked Then
                uxInquiryMultiview.SetActiveView(uxBGInquiryView)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Sends two independent date ranges, sanction and expiry, along with the BG text filters, all
    ''' untrimmed.
    ''' </summary>
    Private Sub LoadBGInquiry()
        Dim dsInquiry As DataSet
        Try
            Dim helpDeskClient As New MelleLio.WsHelpDesk.Proxy.RequestClient
            dsInquiry = helpDeskClient.Load_BGInquiry(Session("HelpDesk_AccountId"), uxBgSystemId.Text, uxBgApplicantName.Text, uxBgBeneficiary.Text, _
                                                uxBgPurpose.Text, uxBgNo.Text, uxBgCurrencyCode.Text, uxBgFromSanctionDate.Text, _
                                                uxBgToSanctionDate.Text, uxBgFromExpiryDate.Text, uxBgToExpiryDate.Text, SessionHelper.SelectedAccountOrgElementId)
            If dsInquiry IsNot Nothing Then
                ' The same bind-then-show-or-hide pattern as the other two Load methods.
                If dsInquiry.Tables(0).Rows.Count > 0 Then
                    uxBgInquiryGrid.DataSource = dsInquiry
                    uxBgInquiryGrid.DataBind()
                    uxBgPanel.Visible = True
                Else
                    uxBgInquiryGrid.DataSource = dsInquiry
                    uxBgInquiryGrid.DataBind()
                    uxBgPanel.Visible = False
                    MessageBox.Show("Record does not exists.")
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub



#End Region
#End Region

#Region "SG Inquiry"
    Protected Sub uxSgSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxSgSearch.Click
        Try

            ' Uses the same both-or-neither and ordering rules as the LC search, applied to the SG
            ' shipment dates.
            If uxFromSgShipmentDate.Text <> String.Empty And uxToSgShipmentDate.Text = String.Empty Then
                MessageBox.Show("Select To Shipment Date ", MessageBox.eMessageType.Err)
                Return
            End If

            If uxFromSgShipmentDate.Text = String.Empty And uxToSgShipmentDate.Text <> String.Empty Then
                MessageBox.Show("Select From Shipment Date ", MessageBox.eMessageType.Err)
                Return
            End If

            If uxFromSgShipmentDate.Text <> "" Then
                ' CDate errors land in the Catch below, and no search is run.
                If CDate(uxFromSgShipmentDate.Text) > CDate(uxToSgShipmentDate.Text) Then
                    MessageBox.Show("To Shipment Date should be greater than From Shipment Date", MessageBox.eMessageType.Err)
                    Return
                End If
            End If
            LoadSGInquiry()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Protected Sub uxSgClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxSgClear.Click
        Try
            ' Clears the SG text filters. Date boxes are reset separately.
            PageHelper.ResetControls(eControlState.Clear, uxSgApplicantName, uxSgShipperCompName, uxSgCurrencyCode, uxSGSystemId, uxSgShipperName, uxSgShipperName, uxSgVoyageFlightNo)

            uxFromSgShipmentDate.Text = ""
            uxToSgShipmentDate.Text = ""

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Protected Sub uxGridSgInquiry_PageIndexChanging(ByVal sender As Object, _
                                      ByVal e As System.Web.UI.WebControls.GridViewPageEventArgs) _
        Handles uxGridSgInquiry.PageIndexChanging

        Try
            ' The index is set before LoadSGInquiry rebinds, and the current SG filter boxes are
            ' queried again.
            uxGridSgInquiry.PageIndex = e.NewPageIndex
            LoadSGInquiry()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Protected Sub uxGridSgInquiry_RowDataBound(ByVal sender As Object, _
                                        ByVal e As System.Web.UI.WebControls.GridViewRowEventArgs) _
        Handles uxGridSgInquiry.RowDataBound
        Try
            ' Only data rows carry the SG image buttons.
            If (e.Row.RowType = DataControlRowType.DataRow) Then
                Dim imgSgDetailImgBtn As ImageButton = DirectCast(e.Row.FindControl("uximg_sgdetails"), ImageButton)
                Dim imgSgHistoryImgBtn As ImageButton = DirectCast(e.Row.FindControl("uximg_sghistory"), ImageButton)

                ' SG rows open the same history and detail pages as LC rows. They are told apart
                ' by the "sgid" key.
                imgSgHistoryImgBtn.PostBackUrl = "LCInquiryHistory.aspx?sgid=" + imgSgHistoryImgBtn.CommandName
                imgSgDetailImgBtn.PostBackUrl = "LCInquiryDetails.aspx?sgid=" + imgSgDetailImgBtn.CommandName

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region


#Region "BG Inquiry"


    Protected Sub uxBgSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxBgSearch.Click
        Try

            ' All four completeness checks run before either ordering check, so a missing partner
            ' date is reported before a reversed range. Each pair is optional on its own; for
            ' example, only expiry dates may be given.
            If uxBgFromSanctionDate.Text <> String.Empty And uxBgToSanctionDate.Text = String.Empty Then
                MessageBox.Show("Select To Sanction Date ", MessageBox.eMessageType.Err)
                Return
            End If

            If uxBgFromSanctionDate.Text = String.Empty And uxBgToSanctionDate.Text <> String.Empty Then
                MessageBox.Show("Select From Sanction Date", MessageBox.eMessageType.Err)
                Return
            End If

            If uxBgFromExpiryDate.Text <> String.Empty And uxBgToExpiryDate.Text = String.Empty Then
                MessageBox.Show("Select To Expiry Date ", MessageBox.eMessageType.Err)
                Return
            End If

            If uxBgFromExpiryDate.Text = String.Empty And uxBgToExpiryDate.Text <> String.Empty Then
                MessageBox.Show("Select From Expiry Date", MessageBox.eMessageType.Err)
                Return
            End If

            ' The sanction range is checked first. With both ranges reversed, only the sanction
            ' message appears.
            If uxBgFromSanctionDate.Text <> "" Then
                If CDate(uxBgFromSanctionDate.Text) > CDate(uxBgToSanctionDate.Text) Then
                    MessageBox.Show("To Sanction Date should be greater than From Sanction Date", MessageBox.eMessageType.Err)
                    Return
                End If
            End If

            ' The expiry range is ordered the same way, with equal dates allowed.
            If uxBgFromExpiryDate.Text <> "" Then
                If CDate(uxBgFromExpiryDate.Text) > CDate(uxBgToExpiryDate.Text) Then
                    MessageBox.Show("To Expiry Date should be greater than From Expiry Date", MessageBox.eMessageType.Err)
                    Return
                End If
            End If
            LoadBGInquiry()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Protected Sub uxBgClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UxBgClear.Click
        Try
            ' The BG text filters are handed to ResetControls. The four date boxes are cleared by
            ' hand below.
            PageHelper.ResetControls(eControlState.Clear, uxBgApplicantName, uxBgBeneficiary, uxBgCurrencyCode, _
                                     uxBgNo, uxBgPurpose, uxBgSystemId, uxBG)

            uxBgFromExpiryDate.Text = ""
            uxBgToExpiryDate.Text = ""
            uxBgFromSanctionDate.Text = ""
            uxBgToSanctionDate.Text = ""


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Protected Sub uxBgInquiryGrid_PageIndexChanging(ByVal sender As Object, _
                                      ByVal e As System.Web.UI.WebControls.GridViewPageEventArgs) _
        Handles uxBgInquiryGrid.PageIndexChanging

        Try
            ' As with the other grids, the new page index is applied before LoadBGInquiry queries
            ' and binds again.
            uxBgInquiryGrid.PageIndex = e.NewPageIndex
            LoadBGInquiry()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Protected Sub uxBgInquiryGrid_RowDataBound(ByVal sender As Object, _
                                        ByVal e As System.Web.UI.WebControls.GridViewRowEventArgs) _
        Handles uxBgInquiryGrid.RowDataBound
        Try
            ' Only data rows have the BG buttons.
            If (e.Row.RowType = DataControlRowType.DataRow) Then
                Dim imgBgDetailImgBtn As ImageButton = DirectCast(e.Row.FindControl("uximg_bgdetails"), ImageButton)
                Dim imgBgHistoryImgBtn As ImageButton = DirectCast(e.Row.FindControl("uximg_bghistory"), ImageButton)

                ' BG rows share the LC history and detail pages and are marked by the "bgid" key.
                imgBgHistoryImgBtn.PostBackUrl = "LCInquiryHistory.aspx?bgid=" + imgBgHistoryImgBtn.CommandName
                imgBgDetailImgBtn.PostBackUrl = "LCInquiryDetails.aspx?bgid=" + imgBgDetailImgBtn.CommandName

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region


End Class
