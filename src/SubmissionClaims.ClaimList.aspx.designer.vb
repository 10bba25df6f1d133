Namespace ASP
Partial Public Class insurance_submissionclaims_aspx
    Inherits Global.Insurance_SubmissionClaims

    '''<summary>
    '''Control __BuildControl__control54.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control54() As System.Web.UI.DataBoundLiteralControl

        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 6%;"" align=""right"">" & vbCrLf & "                                                    ")
        ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control54

        Return ctrl

    End Function

    '''<summary>
    '''Control __DataBind__control54.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBind__control54(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("RPN_PTPAYABLE1"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''Control __BuildControl__control55.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ctrl.ID = "hidPatientPaid"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control55

        Return ctrl

    End Function

    '''<summary>
    '''Control __DataBinding__control55.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control55(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = System.Convert.ToString(Container.DataItem("RPN_PTPAYABLE1"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''Control __BuildControl__control56.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As System.Web.UI.DataBoundLiteralControl

        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""width: 6%;padding-right: 5px;"" align=""right"">" & vbCrLf & "                                                    ")
        ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control56

        Return ctrl

    End Function

    '''<summary>
    '''Control __DataBind__control56.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBind__control56(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("CREDITAMOUNT1"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''Control __BuildControl__control57.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ctrl.ID = "hidCreditAmount"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control57

        Return ctrl

    End Function

    '''<summary>
    '''Control __DataBinding__control57.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control57(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = System.Convert.ToString(Container.DataItem("CREDITAMOUNT1"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''Control __BuildControl__control58.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control58() As System.Web.UI.DataBoundLiteralControl

        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCrLf & vbCrLf & "                                                </td>" & vbCrLf & "                                                " & vbCrLf & "                                                <td style=""width: 5%; display: none;"" align=""right"">" & vbCrLf & "                                                    ")
        ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control58

        Return ctrl

    End Function

    '''<summary>
    '''Control __DataBind__control58.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBind__control58(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("checkno"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''Control __BuildControl__control59.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ctrl.ID = "hdncheckno"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control59

        Return ctrl

    End Function

    '''<summary>
    '''Control __DataBinding__control59.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control59(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = System.Convert.ToString(Container.DataItem("checkno"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''Control __BuildControl__control60.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control60() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ctrl.ID = "hdnDoctor"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control60

        Return ctrl

    End Function

    '''<summary>
    '''Control __DataBinding__control60.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control60(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = System.Convert.ToString(Container.DataItem("doctor"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''Control __BuildControl__control61.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As System.Web.UI.DataBoundLiteralControl

        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCrLf & "                                                </td>" & vbCrLf & "                                                " & vbCrLf & "                                                <td style=""width: 5%; display: none;"" align=""right"">" & vbCrLf & "                                                    ")
        ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control61

        Return ctrl

    End Function

    '''<summary>
    '''Control __DataBind__control61.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBind__control61(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("TOPUP"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''Control __BuildControl__control62.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ctrl.ID = "hidTopup"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control62

        Return ctrl

    End Function

    '''<summary>
    '''Control __DataBinding__control62.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control62(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = System.Convert.ToString(Container.DataItem("TOPUP"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''Control __BuildControl__control64.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As System.Web.UI.DataBoundLiteralControl

        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.SetStaticString(0, vbCrLf & "                                                    ")
        ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control64

        Return ctrl

    End Function

    '''<summary>
    '''Control __DataBind__control64.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBind__control64(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Verify"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''Control __BuildControl__control65.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control65() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ctrl.ID = "hidverifyno"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control65

        Return ctrl

    End Function

    '''<summary>
    '''Control __DataBinding__control65.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control65(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = System.Convert.ToString(Container.DataItem("verify"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''Control __BuildControl__control63.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.TemplateControl = Me

        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 65%; padding: 1px; height: 15px; margin-top: 4px;")

        ctrl.ID = "tdverify"
        ctrl.Align = "right"

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = Me.__BuildControl__control64

        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl1 = Me.__BuildControl__control65

        __parser.AddParsedSubObject(__ctrl1)

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control63

        Return ctrl

    End Function

    '''<summary>
    '''Control __DataBinding__control63.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control63(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell

        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        DirectCast(target, System.Web.UI.IAttributeAccessor).SetAttribute("class", System.Convert.ToString(Container.DataItem("classes"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''Control __BuildControl__control21.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control21(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = Me.__BuildControl__control22

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl2 = Me.__BuildControl__control23

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl3 = Me.__BuildControl__control24

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.DataBoundLiteralControl

        __ctrl4 = Me.__BuildControl__control25

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl5 = Me.__BuildControl__control26

        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl6 = Me.__BuildControl__control27

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.DataBoundLiteralControl

        __ctrl7 = Me.__BuildControl__control28

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl8 = Me.__BuildControl__control29

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.DataBoundLiteralControl

        __ctrl9 = Me.__BuildControl__control30

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl10 = Me.__BuildControl__control31

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.DataBoundLiteralControl

        __ctrl11 = Me.__BuildControl__control32

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl12 = Me.__BuildControl__control33

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.DataBoundLiteralControl

        __ctrl13 = Me.__BuildControl__control34

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl14 = Me.__BuildControl__control35

        __parser.AddParsedSubObject(__ctrl14)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                "))

        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl15 = Me.__BuildControl__control36

        __parser.AddParsedSubObject(__ctrl15)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl16 = Me.__BuildControl__control40

        __parser.AddParsedSubObject(__ctrl16)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl17 = Me.__BuildControl__control43

        __parser.AddParsedSubObject(__ctrl17)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl18 = Me.__BuildControl__control46

        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As System.Web.UI.DataBoundLiteralControl

        __ctrl19 = Me.__BuildControl__control50

        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl20 = Me.__BuildControl__control51

        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As System.Web.UI.DataBoundLiteralControl

        __ctrl21 = Me.__BuildControl__control52

        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl22 = Me.__BuildControl__control53

        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As System.Web.UI.DataBoundLiteralControl

        __ctrl23 = Me.__BuildControl__control54

        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl24 = Me.__BuildControl__control55

        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As System.Web.UI.DataBoundLiteralControl

        __ctrl25 = Me.__BuildControl__control56

        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl26 = Me.__BuildControl__control57

        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As System.Web.UI.DataBoundLiteralControl

        __ctrl27 = Me.__BuildControl__control58

        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl28 = Me.__BuildControl__control59

        __parser.AddParsedSubObject(__ctrl28)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl29 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl29 = Me.__BuildControl__control60

        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As System.Web.UI.DataBoundLiteralControl

        __ctrl30 = Me.__BuildControl__control61

        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl31 = Me.__BuildControl__control62

        __parser.AddParsedSubObject(__ctrl31)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                "))

        Dim __ctrl32 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl32 = Me.__BuildControl__control63

        __parser.AddParsedSubObject(__ctrl32)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            </tr>" & vbCrLf & "                                        "))

    End Sub

    '''<summary>
    '''Control __BuildControl__control66.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control66(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            </tbody> </table>" & vbCrLf & "                                        "))

    End Sub

    '''<summary>
    '''Control __BuildControlrptClaimResults.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlrptClaimResults() As System.Web.UI.WebControls.Repeater

        Dim ctrl As System.Web.UI.WebControls.Repeater

        ctrl = New System.Web.UI.WebControls.Repeater

        Me.rptClaimResults = ctrl

        ctrl.TemplateControl = Me

        ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control20)

        ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control21)

        ctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control66)

        ctrl.ID = "rptClaimResults"

        Return ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control67.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control67(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    '''<summary>
    '''Control __BuildControl__control68.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control68(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    '''<summary>
    '''Control __BuildControl__control69.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control69(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    '''<summary>
    '''Control __BuildControl__control70.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control70(ByVal __ctrl As System.Web.UI.WebControls.PagerSettings)

        __ctrl.Mode = System.Web.UI.WebControls.PagerButtons.NumericFirstLast
        __ctrl.FirstPageText = "First"
        __ctrl.NextPageText = "Next"
        __ctrl.PreviousPageText = "Prev."
        __ctrl.LastPageText = "Last"

    End Sub

    '''<summary>
    '''Control __BuildControl__control71.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control71(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

        __ctrl.CssClass = "pgr"

    End Sub

    '''<summary>
    '''Control __BuildControl__control75.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control75() As System.Web.UI.WebControls.CheckBox

        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "chkClaims"

        ctrl.CssClass = "chk"

        Return ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control74.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control74(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))

        Dim __ctrl1 As System.Web.UI.WebControls.CheckBox

        __ctrl1 = Me.__BuildControl__control75

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

    End Sub

    '''<summary>
    '''Control __BuildControl__control76.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control76(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

        __ctrl.Width = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    '''<summary>
    '''Control __BuildControl__control73.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control73() As System.Web.UI.WebControls.TemplateField

        Dim ctrl As System.Web.UI.WebControls.TemplateField

        ctrl = New System.Web.UI.WebControls.TemplateField

        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control74, Nothing)

        Me.__BuildControl__control76(ctrl.ItemStyle)

        Return ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control78.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control78(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.CssClass = "HDRCENTER"

    End Sub

    '''<summary>
    '''Control __BuildControl__control79.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control79(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.CssClass = ""

        __ctrl.Width = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    '''<summary>
    '''Control __BuildControl__control77.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control77() As System.Web.UI.WebControls.BoundField

        Dim ctrl As System.Web.UI.WebControls.BoundField

        ctrl = New System.Web.UI.WebControls.BoundField

        ctrl.DataField = "SLNO"
        ctrl.HeaderText = "Sl#"

        Me.__BuildControl__control78(ctrl.HeaderStyle)

        Me.__BuildControl__control79(ctrl.ItemStyle)

        Return ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control81.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control81(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.CssClass = "HDRLEFT"

    End Sub

    '''<summary>
    '''Control __BuildControl__control82.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control82(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.CssClass = ""

    End Sub

    '''<summary>
    '''Control __BuildControl__control80.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control80() As System.Web.UI.WebControls.BoundField

        Dim ctrl As System.Web.UI.WebControls.BoundField

        ctrl = New System.Web.UI.WebControls.BoundField

        ctrl.DataField = "Module"
        ctrl.HeaderText = "Module"

        Me.__BuildControl__control81(ctrl.HeaderStyle)

        Me.__BuildControl__control82(ctrl.ItemStyle)

        Return ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control84.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control84(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.CssClass = "HDRLEFT"

    End Sub

End Class
End Namespace
