Imports System.ComponentModel
Imports System.Globalization
Imports System.Threading
Module LanguageHelper
    '按语言（如 "en"、"zh-CN"）重新套用窗体的资源（Frm_Main.en.resx 等）：窗体、逐层的控件、工具栏与右键菜单的项目
    Public Sub SetLanguage(ByVal languageName As String, ByVal frm As Form)
        ' An unknown culture name throws here, before anything is changed.
        Dim ci As New CultureInfo(languageName)
        '之后才建立的面板（ConfigPanel 等）在 InitializeComponent 里也用这一语言
        Thread.CurrentThread.CurrentUICulture = ci
        ' Resources are looked up by the form's type; "$this" holds the form's own entries.
        Dim resources As New ComponentResourceManager(frm.GetType())
        resources.ApplyResources(frm, "$this", ci)
        ApplyControls(frm, resources, ci)
        If frm.ContextMenuStrip IsNot Nothing Then ApplyItems(frm.ContextMenuStrip.Items, resources, ci)
    End Sub

    Private Sub ApplyControls(ByVal parent As Control, ByVal resources As ComponentResourceManager, ByVal ci As CultureInfo)
        For Each ctl As Control In parent.Controls
            ' User controls are applied from their own "<FullName>.resources". Without that
            ' resource, the whole subtree under the control is skipped.
            If TypeOf ctl Is UserControl Then
                '用户控件的子控件在它自己的资源里；没有资源的（Monitor、SoftConfig 等）不动
                If ctl.GetType.Assembly.GetManifestResourceInfo(ctl.GetType.FullName & ".resources") IsNot Nothing Then
                    ApplyControls(ctl, New ComponentResourceManager(ctl.GetType()), ci)
                End If
            Else
                ' Other controls use their Name as the resource key, then their children are
                ' applied with the same manager.
                resources.ApplyResources(ctl, ctl.Name, ci)
                ' ToolStrip items are not in Controls, so they are applied separately.
                If TypeOf ctl Is ToolStrip Then ApplyItems(CType(ctl, ToolStrip).Items, resources, ci)
                ApplyControls(ctl, resources, ci)
            End If
        Next
    End Sub

    Private Sub ApplyItems(ByVal items As ToolStripItemCollection, ByVal resources As ComponentResourceManager, ByVal ci As CultureInfo)
        For Each item As ToolStripItem In items
            resources.ApplyResources(item, item.Name, ci)
            ' This recurses into sub-menus at any depth.
            If TypeOf item Is ToolStripDropDownItem Then ApplyItems(CType(item, ToolStripDropDownItem).DropDownItems, resources, ci)
        Next
    End Sub
End Module
