' Switches the current thread's UI and formatting cultures, then reapplies a form's localized
' resources through a ComponentResourceManager built from the form's type. SetLanguage applies the
' form's own "$this" entry first. The Control overload then walks child controls recursively by
' Name and hands ToolStrips to an overload that walks their items and nested drop-down items.
Imports System.Threading
Imports System.ComponentModel
Imports System.Globalization
Public Class LanguageHelper
    '' <summary>
    '' 设置语言
    '' </summary>
    Public Shared Function SetLanguage(ByVal languageName As String, ByVal frm As Form) As Boolean
        ' Any exception, such as GetCultureInfo rejecting the name, gives False, and the thread
        ' cultures stay changed if the failure comes after they were set.
        Try
            Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo(languageName)
            Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo(languageName)
            Dim res As ComponentResourceManager = New ComponentResourceManager(frm.GetType())
            res.ApplyResources(frm, "$this")
            ApplyResource(frm, res)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    '' <summary>
    '' 设置控件语言资源
    '' </summary>
    Private Shared Sub ApplyResource(ByVal control As Control, ByVal res As ComponentResourceManager)
        For Each obj As Control In control.Controls
            res.ApplyResources(obj, obj.Name)
            ApplyResource(obj, res)
            ' ToolStrip items are not in Controls, so the plain recursion above never reaches
            ' them; ToolStrip-derived controls are walked again through the ToolStrip overload.
            If obj.GetType() Is GetType(ToolStrip) Or obj.GetType().IsSubclassOf(GetType(ToolStrip)) Then
                ApplyResource(CType(obj, ToolStrip), res)
            End If
        Next
    End Sub

    Private Shared Sub ApplyResource(ByVal toolstrip As ToolStrip, ByVal resources As ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then
            For Each item As ToolStripItem In toolstrip.Items
                ApplyResource(item, resources)
            Next
        End If
    End Sub

    Private Shared Sub ApplyResource(ByVal item As ToolStripItem, ByVal resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)
        ' Drop-down items such as menu items pass this test, and their DropDownItems are localized
        ' recursively to any depth.
        If item.GetType().IsSubclassOf(GetType(ToolStripDropDownItem)) Then
            Dim dropitem As ToolStripDropDownItem = DirectCast(item, ToolStripDropDownItem)
            If dropitem.DropDownItems.Count > 0 Then
                For Each subItem As ToolStripItem In dropitem.DropDownItems
                    ApplyResource(subItem, resources)
                Next
            End If
        End If
    End Sub

End Class
