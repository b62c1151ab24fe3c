Imports System.Data.OleDb
Imports DMTModel.BLL
Imports System.Web.Script.Serialization
Imports Datamate.Mediware.CAS.Domain
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web

Partial Public Class NS_ICUChart
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

#Region "CHECK LIST"
    ''' <summary>
    ''' Page method called from client script with FromDate, IPNo and PTNo. It maps the checklist
    ''' row for that admission and day onto fixed client key names. It returns an empty dictionary
    ''' when no row matches, and Nothing when anything throws, including a key missing from
    ''' paramData.
    ''' </summary>
    <System.Web.Services.WebMethod()> _
    Public Shared Function GetICUChecklist(ByVal paramData As Dictionary(Of String, String)) As Dictionary(Of String, String)
        Dim objGeneralFunction As New GenFunction
        Dim objPTICUBLL As New Datamate.Mediware.CAS.Domain.ICUVitalSignsBLL
        Dim dt As New DataTable
        Dim dicChecklist As New Dictionary(Of String, String)
        ' No time of day is added to this date, unlike the pain and fluid readers, which build a
        ' 06:00 to 05:59 window.
        Dim FromDate As Date

        Try
            ' The date string must be day first, as "dd/MM/yyyy".
            objGeneralFunction.ConvertToDate(paramData("FromDate"), FromDate, "dd/MM/yyyy")
            
            ' Arguments go IP number first, then patient number; GetPainAssessment's BLL call
            ' takes them the other way round, so check the order when copying either call.
            dt = objPTICUBLL.GetICUChecklist(paramData("IPNo"), paramData("PTNo"), FromDate)
            ' Only the first row is read; any further rows for the same admission and date are
            ' ignored.
            If dt.Rows.Count > 0 Then
                ' IIf evaluates both branches, so each column is read even when it holds DBNull; a
                ' renamed column throws here and the whole result is lost.
                dicChecklist.Add("Bath", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_BATH")), dt.Rows(0).Item("ICC_BATH").ToString, "N"))
                ' Flag columns fall back to "N" when null, so a null ICC_FOLEYCARE gives Foleycare
                ' = "N". Trachcare, Pressuremonitor and every field from SoftDiet on fall back to
                ' "" instead.
                dicChecklist.Add("Foleycare", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_FOLEYCARE")), dt.Rows(0).Item("ICC_FOLEYCARE").ToString, "N"))
                dicChecklist.Add("Backrub", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_BACKRUB")), dt.Rows(0).Item("ICC_BACKRUB").ToString, "N"))
                dicChecklist.Add("IVTubingChange", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_IVTUBING")), dt.Rows(0).Item("ICC_IVTUBING").ToString, "N"))
                dicChecklist.Add("SiteCare", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_IVSITE")), dt.Rows(0).Item("ICC_IVSITE").ToString, "N"))
                dicChecklist.Add("Trachcare", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_ET")), dt.Rows(0).Item("ICC_ET").ToString, ""))
                ' The client key and the column name differ here, as Labwork reads ICC_XRAY.
                ' Callers read keys such as Tansducer exactly as spelled, so rename neither side
                ' alone.
                dicChecklist.Add("Labwork", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_XRAY")), dt.Rows(0).Item("ICC_XRAY").ToString, "N"))
                dicChecklist.Add("ArterialLine", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_ARTERIALLINE")), dt.Rows(0).Item("ICC_ARTERIALLINE").ToString, "N"))
                dicChecklist.Add("Tansducer", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_TRANSDUCER")), dt.Rows(0).Item("ICC_TRANSDUCER").ToString, "N"))
                ' The column name ICC_EQYIPUSED is read exactly as written; the lookup is by name,
                ' so it must match the column the query returns.
                dicChecklist.Add("Equipment", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_EQYIPUSED")), dt.Rows(0).Item("ICC_EQYIPUSED").ToString, "N"))
                dicChecklist.Add("IVpump", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_IVPUMP")), dt.Rows(0).Item("ICC_IVPUMP").ToString, "N"))
                dicChecklist.Add("Pressuremonitor", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_PRESSUREMON")), dt.Rows(0).Item("ICC_PRESSUREMON").ToString, ""))
                dicChecklist.Add("NonInvasive", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_NONINVASIVE")), dt.Rows(0).Item("ICC_NONINVASIVE").ToString, "N"))
                dicChecklist.Add("BloodPressure", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_BPCUFF")), dt.Rows(0).Item("ICC_BPCUFF").ToString, "N"))
                dicChecklist.Add("Temperature", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_TEMPMON")), dt.Rows(0).Item("ICC_TEMPMON").ToString, "N"))
                dicChecklist.Add("CardiacOutput", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_CARDIAC")), dt.Rows(0).Item("ICC_CARDIAC").ToString, "N"))
                dicChecklist.Add("Iabp", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_IABP")), dt.Rows(0).Item("ICC_IABP").ToString, "N"))
                dicChecklist.Add("Glucometer", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_GLUCOMETER")), dt.Rows(0).Item("ICC_GLUCOMETER").ToString, "N"))
                ' SoftDiet, SpProcedure and StatOrder are the fields SaveICUSoftDiet writes,
                ' though that method reads the stat-order text from the key SatOrder, not
                ' StatOrder.
                dicChecklist.Add("SoftDiet", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_DIET")), dt.Rows(0).Item("ICC_DIET").ToString, ""))
                dicChecklist.Add("SpProcedure", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_SpecialOrder")), dt.Rows(0).Item("ICC_SpecialOrder").ToString, ""))
                dicChecklist.Add("StatOrder", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_STATorders")), dt.Rows(0).Item("ICC_STATorders").ToString, ""))
                ' ICNNO and ETT come from ICN_ columns, unlike the ICC_ columns around them.
                dicChecklist.Add("ICNNO", IIf(Not IsDBNull(dt.Rows(0).Item("ICN_NO")), dt.Rows(0).Item("ICN_NO").ToString, ""))
                ' ETT through ARTLINEDAY mirror the values SaveICUETT writes: each device or site
                ' is paired with a day value.
                dicChecklist.Add("ETT", IIf(Not IsDBNull(dt.Rows(0).Item("ICN_ETT")), dt.Rows(0).Item("ICN_ETT").ToString, ""))
                dicChecklist.Add("ETTDAY", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_ETTDAY")), dt.Rows(0).Item("ICC_ETTDAY").ToString, ""))
                dicChecklist.Add("CVPLINE", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_CVPLINE")), dt.Rows(0).Item("ICC_CVPLINE").ToString, ""))
                dicChecklist.Add("CVPLINEDAY", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_CVPLINEDAY")), dt.Rows(0).Item("ICC_CVPLINEDAY").ToString, ""))
                dicChecklist.Add("FOLEYSCATH", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_FOLEYSCATH")), dt.Rows(0).Item("ICC_FOLEYSCATH").ToString, ""))
                dicChecklist.Add("FOLEYSDAY", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_FOLEYSDAY")), dt.Rows(0).Item("ICC_FOLEYSDAY").ToString, ""))
                dicChecklist.Add("PACINGCATH", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_PACINGCATH")), dt.Rows(0).Item("ICC_PACINGCATH").ToString, ""))
                dicChecklist.Add("PACINGCATHDAY", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_PACINGCATHDAY")), dt.Rows(0).Item("ICC_PACINGCATHDAY").ToString, ""))
                dicChecklist.Add("ARTLINE", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_ARTLINE")), dt.Rows(0).Item("ICC_ARTLINE").ToString, ""))
                dicChecklist.Add("ARTLINEDAY", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_ARTLINEDAY")), dt.Rows(0).Item("ICC_ARTLINEDAY").ToString, ""))
                ' Condition and the three shift notes use the same key names SaveICUSignificant
                ' reads, so the client can send the same values back to save them.
                dicChecklist.Add("Condition", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_CLINICCONDITION")), dt.Rows(0).Item("ICC_CLINICCONDITION").ToString, ""))
                dicChecklist.Add("Morning", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_SIGNIFMORNING")), dt.Rows(0).Item("ICC_SIGNIFMORNING").ToString, ""))
                dicChecklist.Add("Afternoon", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_SIGNIFAFTERNOON")), dt.Rows(0).Item("ICC_SIGNIFAFTERNOON").ToString, ""))
                dicChecklist.Add("Night", IIf(Not IsDBNull(dt.Rows(0).Item("ICC_SIGNIFNIGHT")), dt.Rows(0).Item("ICC_SIGNIFNIGHT").ToString, ""))
            End If
            ' Callers tell "no record" (an empty dictionary) apart from "failed" (Nothing) only by
            ' this difference.
            Return dicChecklist
        Catch ex As Exception
            ' HttpContext.Current supplies the request URL because a Shared page method has no
            ' page instance to ask.
            objGeneralFunction.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            ' Nothing reaches the JSON caller as null.
            Return Nothing
        End Try
    End Function
#End Region

End Class
