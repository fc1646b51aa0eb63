Imports System.Runtime.InteropServices.Marshal
Imports System.Threading
Imports System.Globalization
Imports System.ComponentModel
Imports System.Windows.Forms


Public Class LanguageHelper

    ''' <summary>
    ''' Set language of current form.
    ''' </summary>
    ''' <param name="languageName">language short name</param>
    ''' <param name="frm">current form</param>
    ''' <returns>bool result</returns>
    ''' <remarks></remarks>
    Public Shared Function SetLanguage(ByVal languageName As String, ByVal frm As Form) As Boolean
        ' Any failure, such as CultureNotFoundException for an unknown languageName, returns
        ' False. The thread culture may already have changed by then.
        Try
            ' UICulture selects which localized resources load. Culture changes number and date
            ' formatting. Both apply only to the calling thread.
            Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo(languageName)
            Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo(languageName)
            Dim resource As ComponentResourceManager = New ComponentResourceManager(frm.GetType())

            ' "$this" is the resource key the designer uses for the form itself.
            resource.ApplyResources(frm, "$this")
            ApplyResouce(frm, resource)

        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Apply language to all controls of current form
    ''' </summary>
    ''' <param name="control"></param>
    ''' <param name="res"></param>
    ''' <remarks></remarks>
    Private Shared Sub ApplyResouce(ByVal control As Control, ByVal res As ComponentResourceManager)
        For Each item As Control In control.Controls
            ' Controls are looked up by Name, so a control with no matching resource entry keeps
            ' its current text.
            res.ApplyResources(item, item.Name)
            ApplyResouce(item, res)
            ' ToolStrip items are not child controls, so they need their own pass. The check
            ' matches ToolStrip and any subclass.
            If item.GetType() Is GetType(ToolStrip) Or item.GetType().IsSubclassOf(GetType(ToolStrip)) Then
                ApplyResouce(CType(item, ToolStrip), res)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Apply language for spectail toolstrip
    ''' </summary>
    ''' <param name="toolstrip"></param>
    ''' <param name="resources"></param>
    ''' <remarks></remarks>
    Private Shared Sub ApplyResouce(ByVal toolstrip As ToolStrip, ByVal resources As ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then
            For Each it As ToolStripItem In toolstrip.Items
                ApplyResouce(it, resources)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Apply language for toolstripmenuitem
    ''' </summary>
    ''' <param name="item"></param>
    ''' <param name="resources"></param>
    ''' <remarks></remarks>
    Private Shared Sub ApplyResouce(ByVal item As ToolStripItem, ByVal resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)

        ' Matches menu and drop-down buttons, then recurses so that nested submenus at any depth
        ' are updated.
        If item.GetType().IsSubclassOf(GetType(ToolStripDropDownItem)) Then
            Dim ts As ToolStripDropDownItem = CType(item, ToolStripDropDownItem)
            If ts.DropDownItems.Count > 0 Then
                For Each i As ToolStripItem In ts.DropDownItems
                    ApplyResouce(i, resources)
                Next
            End If
        End If
    End Sub


End Class
