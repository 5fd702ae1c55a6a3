' Switches the calling thread's culture to a named language and re-applies a form's localized
' resources to the form and everything inside it. changeLanguage handles the parent form and then
' each of its MDI children. SetLanguage sets the culture, loads the form type's resources and
' applies them to the form itself. It then recurses through nested controls. ToolStrip items and
' their drop-down items are walked by separate overloads.
Imports System.Globalization
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class LanguageHelper

    Public Shared Sub changeLanguage(ByVal languageName As String, ByVal frm As Form)
        Try
            LanguageHelper.SetLanguage(languageName, frm)

            ' SetLanguage reports failure by returning False, which is not checked here, so one
            ' failing child does not stop the rest.
            For Each item As Form In frm.MdiChildren
                LanguageHelper.SetLanguage(languageName, item)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    Public Shared Function SetLanguage(ByVal languageName As String, ByVal frm As Form) As Boolean
        Try
            ' GetCultureInfo throws on an unknown name, which the Catch turns into False.
            Threading.Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo(languageName)
            Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo(languageName)
            Dim res As New ComponentResourceManager(frm.GetType())
            ' "$this" is the resource key for the form's own properties.
            res.ApplyResources(frm, "$this")
            ApplyResource(frm, res)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Private Shared Sub ApplyResource(ByVal control As Control, ByVal res As ComponentResourceManager)
        For Each ctl As Control In control.Controls
            ' Resource entries are matched by control Name, so unmatched controls keep their
            ' current values.
            res.ApplyResources(ctl, ctl.Name)

            Call ApplyResource(ctl, res)
            ' ToolStrip items are not in Controls, so the Control recursion alone never reaches
            ' them.
            If ctl.GetType() Is GetType(ToolStrip) Or ctl.GetType().IsSubclassOf(GetType(ToolStrip)) Then
                Call ApplyResource(DirectCast(ctl, ToolStrip), res)
            End If
        Next
    End Sub
    Private Shared Sub ApplyResource(ByVal toolstrip As ToolStrip, ByVal resources As ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then
            Dim item As ToolStripItem
            For Each item In toolstrip.Items
                Call ApplyResource(item, resources)
            Next
        End If
    End Sub

    Private Shared Sub ApplyResource(ByVal item As ToolStripItem, ByVal resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)
        ' Drop-down items may hold sub-items at any depth, so this overload recurses into each of
        ' them.
        If item.GetType().IsSubclassOf(GetType(ToolStripDropDownItem)) Then
            Dim dropdown As ToolStripDropDownItem = DirectCast(item, ToolStripDropDownItem)
            If dropdown.DropDownItems.Count > 0 Then
                Dim subitem As ToolStripItem
                For Each subitem In dropdown.DropDownItems
                    Call ApplyResource(subitem, resources)
                Next
            End If
        End If
    End Sub

End Class
