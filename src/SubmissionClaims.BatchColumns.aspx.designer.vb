Option Explicit On

Namespace ASP
Partial Public Class insurance_submissionclaims_aspx
    Inherits Global.Insurance_SubmissionClaims

    '''<summary>
    '''__BuildControl__control85 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control85(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = ""
    End Sub

    '''<summary>
    '''__BuildControl__control83 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control83() As System.Web.UI.WebControls.BoundField
        Dim __ctrl As System.Web.UI.WebControls.BoundField
        __ctrl = New System.Web.UI.WebControls.BoundField
        __ctrl.DataField = "PTNO"
        __ctrl.HeaderText = "Patient ID"
        Me.__BuildControl__control84(__ctrl.HeaderStyle)
        Me.__BuildControl__control85(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control87 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control87(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = "HDRLEFT LongNames"
    End Sub

    '''<summary>
    '''__BuildControl__control88 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control88(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = "LongNames"
    End Sub

    '''<summary>
    '''__BuildControl__control86 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control86() As System.Web.UI.WebControls.BoundField
        Dim __ctrl As System.Web.UI.WebControls.BoundField
        __ctrl = New System.Web.UI.WebControls.BoundField
        __ctrl.DataField = "PATIENTNAME"
        __ctrl.HeaderText = "Patient Name"
        Me.__BuildControl__control87(__ctrl.HeaderStyle)
        Me.__BuildControl__control88(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control90 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control90(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = "HDRLEFT"
    End Sub

    '''<summary>
    '''__BuildControl__control91 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control91(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = ""
    End Sub

    '''<summary>
    '''__BuildControl__control89 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control89() As System.Web.UI.WebControls.BoundField
        Dim __ctrl As System.Web.UI.WebControls.BoundField
        __ctrl = New System.Web.UI.WebControls.BoundField
        __ctrl.DataField = "OPNO"
        __ctrl.HeaderText = "Bill #"
        Me.__BuildControl__control90(__ctrl.HeaderStyle)
        Me.__BuildControl__control91(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control93 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control93(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = "HDRLEFT"
    End Sub

    '''<summary>
    '''__BuildControl__control94 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control94(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = ""
    End Sub

    '''<summary>
    '''__BuildControl__control92 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control92() As System.Web.UI.WebControls.BoundField
        Dim __ctrl As System.Web.UI.WebControls.BoundField
        __ctrl = New System.Web.UI.WebControls.BoundField
        __ctrl.DataField = "OPDATE"
        __ctrl.HeaderText = "Bill Date"
        __ctrl.DataFormatString = "{0:dd/MM/yyyy}"
        Me.__BuildControl__control93(__ctrl.HeaderStyle)
        Me.__BuildControl__control94(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control96 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control96(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = "HDRLEFT LongNames"
    End Sub

    '''<summary>
    '''__BuildControl__control97 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control97(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = "LongNames"
    End Sub

    '''<summary>
    '''__BuildControl__control95 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control95() As System.Web.UI.WebControls.BoundField
        Dim __ctrl As System.Web.UI.WebControls.BoundField
        __ctrl = New System.Web.UI.WebControls.BoundField
        __ctrl.DataField = "Insurance"
        __ctrl.HeaderText = "Insurance Company"
        Me.__BuildControl__control96(__ctrl.HeaderStyle)
        Me.__BuildControl__control97(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control99 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control99(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = "HDRLEFT LongNames"
    End Sub

    '''<summary>
    '''__BuildControl__control100 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control100(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = "LongNames"
    End Sub

    '''<summary>
    '''__BuildControl__control98 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control98() As System.Web.UI.WebControls.BoundField
        Dim __ctrl As System.Web.UI.WebControls.BoundField
        __ctrl = New System.Web.UI.WebControls.BoundField
        __ctrl.DataField = "TPA"
        __ctrl.HeaderText = "TPA"
        Me.__BuildControl__control99(__ctrl.HeaderStyle)
        Me.__BuildControl__control100(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control102 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control102(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = "HDRLEFT LongNames"
    End Sub

    '''<summary>
    '''__BuildControl__control103 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control103(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = "LongNames"
    End Sub

    '''<summary>
    '''__BuildControl__control101 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control101() As System.Web.UI.WebControls.BoundField
        Dim __ctrl As System.Web.UI.WebControls.BoundField
        __ctrl = New System.Web.UI.WebControls.BoundField
        __ctrl.DataField = "Customer"
        __ctrl.HeaderText = "Customer"
        Me.__BuildControl__control102(__ctrl.HeaderStyle)
        Me.__BuildControl__control103(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control105 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control105(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = "HDRLEFT"
    End Sub

    '''<summary>
    '''__BuildControl__control106 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control106(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = ""
    End Sub

    '''<summary>
    '''__BuildControl__control104 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control104() As System.Web.UI.WebControls.BoundField
        Dim __ctrl As System.Web.UI.WebControls.BoundField
        __ctrl = New System.Web.UI.WebControls.BoundField
        __ctrl.DataField = "INS_POLICYNO"
        __ctrl.HeaderText = "Policy #"
        Me.__BuildControl__control105(__ctrl.HeaderStyle)
        Me.__BuildControl__control106(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control108 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control108(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = "HDRLEFT"
    End Sub

    '''<summary>
    '''__BuildControl__control109 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control109(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.CssClass = ""
    End Sub

    '''<summary>
    '''__BuildControl__control107 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control107() As System.Web.UI.WebControls.BoundField
        Dim __ctrl As System.Web.UI.WebControls.BoundField
        __ctrl = New System.Web.UI.WebControls.BoundField
        __ctrl.DataField = "VISITDATE"
        __ctrl.HeaderText = "Visit Date"
        __ctrl.DataFormatString = "{0:dd/MM/yyyy}"
        Me.__BuildControl__control108(__ctrl.HeaderStyle)
        Me.__BuildControl__control109(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control111 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control111(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Right
        __ctrl.CssClass = "HDRRIGHT Align"
    End Sub

    '''<summary>
    '''__BuildControl__control112 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control112(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Right
        __ctrl.CssClass = "HDRRIGHT"
    End Sub

    '''<summary>
    '''__BuildControl__control110 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control110() As System.Web.UI.WebControls.BoundField
        Dim __ctrl As System.Web.UI.WebControls.BoundField
        __ctrl = New System.Web.UI.WebControls.BoundField
        __ctrl.DataField = "NETAMOUNT"
        __ctrl.HeaderText = "Amount"
        Me.__BuildControl__control111(__ctrl.HeaderStyle)
        Me.__BuildControl__control112(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control114 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control114(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Right
        __ctrl.CssClass = "HDRRIGHT Align"
    End Sub

    '''<summary>
    '''__BuildControl__control115 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control115(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Right
        __ctrl.CssClass = "HDRRIGHT"
    End Sub

    '''<summary>
    '''__BuildControl__control113 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control113() As System.Web.UI.WebControls.BoundField
        Dim __ctrl As System.Web.UI.WebControls.BoundField
        __ctrl = New System.Web.UI.WebControls.BoundField
        __ctrl.DataField = "RPN_PTPAYABLE"
        __ctrl.HeaderText = "Patient Paid"
        Me.__BuildControl__control114(__ctrl.HeaderStyle)
        Me.__BuildControl__control115(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control117 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control117(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Right
        __ctrl.CssClass = "HDRRIGHT Align "
    End Sub

    '''<summary>
    '''__BuildControl__control118 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control118(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Right
        __ctrl.CssClass = "HDRRIGHT"
    End Sub

    '''<summary>
    '''__BuildControl__control116 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control116() As System.Web.UI.WebControls.BoundField
        Dim __ctrl As System.Web.UI.WebControls.BoundField
        __ctrl = New System.Web.UI.WebControls.BoundField
        __ctrl.DataField = "CREDITAMOUNT"
        __ctrl.HeaderText = "Credit Amount"
        Me.__BuildControl__control117(__ctrl.HeaderStyle)
        Me.__BuildControl__control118(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control121 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control121() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidSLnoV"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control121
        Return __ctrl
    End Function

    Public Sub __DataBinding__control121(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.IDataItemContainer
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
        target.Value = System.Convert.ToString(Container.DataItem("Serial"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control122 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control122() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidModV"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control122
        Return __ctrl
    End Function

    Public Sub __DataBinding__control122(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.IDataItemContainer
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
        target.Value = System.Convert.ToString(Container.DataItem("Module"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control123 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control123() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidBillNoV"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control123
        Return __ctrl
    End Function

    Public Sub __DataBinding__control123(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.IDataItemContainer
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
        target.Value = System.Convert.ToString(Container.DataItem("OPNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control124 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control124() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidcust"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control124
        Return __ctrl
    End Function

    Public Sub __DataBinding__control124(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.IDataItemContainer
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
        target.Value = System.Convert.ToString(Container.DataItem("Customer"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control125 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidAmtV"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control125
        Return __ctrl
    End Function

    Public Sub __DataBinding__control125(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.IDataItemContainer
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
        target.Value = System.Convert.ToString(Container.DataItem("NETAMOUNT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control126 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidCAmtV"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control126
        Return __ctrl
    End Function

    Public Sub __DataBinding__control126(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.IDataItemContainer
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
        target.Value = System.Convert.ToString(Container.DataItem("dueamount"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control127 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control127() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidPtnoV"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control127
        Return __ctrl
    End Function

    Public Sub __DataBinding__control127(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.IDataItemContainer
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
        target.Value = System.Convert.ToString(Container.DataItem("PTNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control128 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidcheckV"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control128
        Return __ctrl
    End Function

    Public Sub __DataBinding__control128(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.IDataItemContainer
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
        target.Value = System.Convert.ToString(Container.DataItem("sno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control129 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control129() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidTopup"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control129
        Return __ctrl
    End Function

    Public Sub __DataBinding__control129(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.IDataItemContainer
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
        target.Value = System.Convert.ToString(Container.DataItem("TOPUP"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control120 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control120(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(78376, 285, True))
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl1 = Me.__BuildControl__control121
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control122
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control123
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control124
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl5 = Me.__BuildControl__control125
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl6 = Me.__BuildControl__control126
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl7 = Me.__BuildControl__control127
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl8 = Me.__BuildControl__control128
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl9 = Me.__BuildControl__control129
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
    End Sub

    '''<summary>
    '''__BuildControl__control130 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control130(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control119 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control119() As System.Web.UI.WebControls.TemplateField
        Dim __ctrl As System.Web.UI.WebControls.TemplateField
        __ctrl = New System.Web.UI.WebControls.TemplateField
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control120, Nothing)
        Me.__BuildControl__control130(__ctrl.ItemStyle)
        Return __ctrl
    End Function

End Class
End Namespace
