' Builds part of the auditing page's filter bar: the Activity Type box with its 114 fixed entries,
' the Sites box, the begin and end date pickers, the Search link, and the HTML fragments that
' place them in table cells. Each builder creates one control, assigns it to the matching
' inherited WithEvents field, sets its properties and returns it. That field assignment is how the
' code-behind's filter reads and Handles methods reach these instances.
' __BuildControlActivityTypeComboBox fills its items through __BuildControl__control48, which
' calls the item builders one by one.
Namespace ASP
Partial Public Class admin_auditing_default_aspx
    Inherits Global.admin_auditing_default

    ''' <summary>
    ''' Adds the 114 Activity Type items to the given collection. The call order is the display
    ''' order, because nothing sorts the list afterwards. Builder control(N+48) makes "Activity Type
    ''' N", so control49 gives item 1 and control162 gives item 114.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control48(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Each pair of lines builds one item and appends it; the first, "Activity Type 1", lands
        ' at index 0.
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control49()
        ' Add appends at the end, so each item's index is its number minus one.
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control50()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control51()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control52()
        __ctrl.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control53()
        __ctrl.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control54()
        __ctrl.Add(item6)
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control55()
        __ctrl.Add(item7)
        Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control56()
        __ctrl.Add(item8)
        Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control57()
        __ctrl.Add(item9)
        ' The labels become two-digit from here, and the order still follows the item number.
        Dim item10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control58()
        __ctrl.Add(item10)
        Dim item11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control59()
        __ctrl.Add(item11)
        Dim item12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control60()
        __ctrl.Add(item12)
        Dim item13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control61()
        __ctrl.Add(item13)
        Dim item14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control62()
        __ctrl.Add(item14)
        Dim item15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control63()
        __ctrl.Add(item15)
        Dim item16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control64()
        __ctrl.Add(item16)
        Dim item17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control65()
        __ctrl.Add(item17)
        Dim item18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control66()
        __ctrl.Add(item18)
        Dim item19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control67()
        __ctrl.Add(item19)
        Dim item20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control68()
        __ctrl.Add(item20)
        Dim item21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control69()
        __ctrl.Add(item21)
        Dim item22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control70()
        __ctrl.Add(item22)
        Dim item23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control71()
        __ctrl.Add(item23)
        Dim item24 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control72()
        __ctrl.Add(item24)
        Dim item25 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control73()
        __ctrl.Add(item25)
        Dim item26 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control74()
        __ctrl.Add(item26)
        Dim item27 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control75()
        __ctrl.Add(item27)
        Dim item28 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control76()
        __ctrl.Add(item28)
        Dim item29 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control77()
        __ctrl.Add(item29)
        Dim item30 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control78()
        __ctrl.Add(item30)
        Dim item31 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control79()
        __ctrl.Add(item31)
        Dim item32 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control80()
        __ctrl.Add(item32)
        Dim item33 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control81()
        __ctrl.Add(item33)
        Dim item34 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control82()
        __ctrl.Add(item34)
        Dim item35 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control83()
        __ctrl.Add(item35)
        Dim item36 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control84()
        __ctrl.Add(item36)
        Dim item37 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control85()
        __ctrl.Add(item37)
        Dim item38 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control86()
        __ctrl.Add(item38)
        Dim item39 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control87()
        __ctrl.Add(item39)
        Dim item40 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control88()
        __ctrl.Add(item40)
        Dim item41 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control89()
        __ctrl.Add(item41)
        Dim item42 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control90()
        __ctrl.Add(item42)
        Dim item43 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control91()
        __ctrl.Add(item43)
        Dim item44 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control92()
        __ctrl.Add(item44)
        Dim item45 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control93()
        __ctrl.Add(item45)
        Dim item46 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control94()
        __ctrl.Add(item46)
        Dim item47 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control95()
        __ctrl.Add(item47)
        Dim item48 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control96()
        __ctrl.Add(item48)
        Dim item49 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control97()
        __ctrl.Add(item49)
        ' Item 50 goes in at index 49, halfway through the first hundred entries.
        Dim item50 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control98()
        __ctrl.Add(item50)
        Dim item51 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control99()
        __ctrl.Add(item51)
        Dim item52 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control100()
        __ctrl.Add(item52)
        Dim item53 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control101()
        __ctrl.Add(item53)
        Dim item54 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control102()
        __ctrl.Add(item54)
        Dim item55 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control103()
        __ctrl.Add(item55)
        Dim item56 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control104()
        __ctrl.Add(item56)
        Dim item57 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control105()
        __ctrl.Add(item57)
        Dim item58 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control106()
        __ctrl.Add(item58)
        Dim item59 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control107()
        __ctrl.Add(item59)
        Dim item60 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control108()
        __ctrl.Add(item60)
        Dim item61 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control109()
        __ctrl.Add(item61)
        Dim item62 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control110()
        __ctrl.Add(item62)
        Dim item63 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control111()
        __ctrl.Add(item63)
        Dim item64 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control112()
        __ctrl.Add(item64)
        Dim item65 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control113()
        __ctrl.Add(item65)
        Dim item66 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control114()
        __ctrl.Add(item66)
        Dim item67 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control115()
        __ctrl.Add(item67)
        Dim item68 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control116()
        __ctrl.Add(item68)
        Dim item69 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control117()
        __ctrl.Add(item69)
        Dim item70 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control118()
        __ctrl.Add(item70)
        Dim item71 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control119()
        __ctrl.Add(item71)
        Dim item72 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control120()
        __ctrl.Add(item72)
        Dim item73 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control121()
        __ctrl.Add(item73)
        Dim item74 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control122()
        __ctrl.Add(item74)
        Dim item75 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control123()
        __ctrl.Add(item75)
        Dim item76 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control124()
        __ctrl.Add(item76)
        Dim item77 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control125()
        __ctrl.Add(item77)
        Dim item78 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control126()
        __ctrl.Add(item78)
        Dim item79 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control127()
        __ctrl.Add(item79)
        Dim item80 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control128()
        __ctrl.Add(item80)
        Dim item81 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control129()
        __ctrl.Add(item81)
        Dim item82 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control130()
        __ctrl.Add(item82)
        Dim item83 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control131()
        __ctrl.Add(item83)
        Dim item84 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control132()
        __ctrl.Add(item84)
        Dim item85 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control133()
        __ctrl.Add(item85)
        Dim item86 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control134()
        __ctrl.Add(item86)
        Dim item87 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control135()
        __ctrl.Add(item87)
        Dim item88 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control136()
        __ctrl.Add(item88)
        Dim item89 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control137()
        __ctrl.Add(item89)
        Dim item90 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control138()
        __ctrl.Add(item90)
        Dim item91 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control139()
        __ctrl.Add(item91)
        Dim item92 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control140()
        __ctrl.Add(item92)
        Dim item93 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control141()
        __ctrl.Add(item93)
        Dim item94 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control142()
        __ctrl.Add(item94)
        Dim item95 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control143()
        __ctrl.Add(item95)
        Dim item96 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control144()
        __ctrl.Add(item96)
        Dim item97 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control145()
        __ctrl.Add(item97)
        Dim item98 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control146()
        __ctrl.Add(item98)
        Dim item99 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control147()
        __ctrl.Add(item99)
        ' Item 100, built by control148, is the first entry with a three-digit label.
        Dim item100 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control148()
        __ctrl.Add(item100)
        Dim item101 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control149()
        __ctrl.Add(item101)
        Dim item102 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control150()
        __ctrl.Add(item102)
        Dim item103 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control151()
        __ctrl.Add(item103)
        Dim item104 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control152()
        __ctrl.Add(item104)
        Dim item105 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control153()
        __ctrl.Add(item105)
        Dim item106 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control154()
        __ctrl.Add(item106)
        Dim item107 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control155()
        __ctrl.Add(item107)
        Dim item108 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control156()
        __ctrl.Add(item108)
        Dim item109 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control157()
        __ctrl.Add(item109)
        Dim item110 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control158()
        __ctrl.Add(item110)
        Dim item111 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control159()
        __ctrl.Add(item111)
        Dim item112 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control160()
        __ctrl.Add(item112)
        Dim item113 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control161()
        __ctrl.Add(item113)
        ' This is the last append, so the collection ends with 114 entries.
        Dim item114 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control162()
        __ctrl.Add(item114)
    End Sub

    ''' <summary>
    ''' Builds "Activity Type 1", the entry control48 adds first, at index 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The page theme's skin is applied before Text and Value are set, so the lines below
        ' override any Text or Value a skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text is only the label the user sees in the list and in the box once it is chosen.
        __ctrl.Text = "Activity Type 1"
        ' AuditFilter reads Value as SelectedValue and binds it to @Activity, so it must equal the
        ' stored Activity text exactly for rows to match.
        __ctrl.Value = "Activity Type 1"
        ' The item is returned unattached; control48 adds it to the collection it was given.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 2, at index 1. Its Text and Value are the same, so the label shown is also the filter
    ''' value sent to the query.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 2"
        __ctrl.Value = "Activity Type 2"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 3"
        __ctrl.Value = "Activity Type 3"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 4, at index 3. Because the box has AutoPostBack off, choosing it causes no postback; it
    ''' is read at the next Search, Export or Purge.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 4"
        __ctrl.Value = "Activity Type 4"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 5. Typing "5" with the Contains filter lists it along with every other number
    ''' containing a 5: 15, 25, 35, 45, 50 to 59, 65, 75, 85, 95 and 105.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 5"
        __ctrl.Value = "Activity Type 5"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 6, built by control54; in this file the builder number is the item number plus 48.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 6"
        __ctrl.Value = "Activity Type 6"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 7, at index 6. Because of DebuggerNonUserCode, the debugger steps over this method
    ''' under Just My Code, so breakpoints belong in the code-behind handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 7"
        __ctrl.Value = "Activity Type 7"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 8. Its value contains a space and a number, but it is passed as a parameter rather than
    ''' pasted into the SQL text, so no quoting is needed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 8"
        __ctrl.Value = "Activity Type 8"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 9, the last single-digit entry; "Activity Type 10" follows it directly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 9"
        __ctrl.Value = "Activity Type 9"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 10, at index 9. A plain text sort would put it right after item 1; insertion order
    ''' keeps the numeric order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 10"
        __ctrl.Value = "Activity Type 10"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 11. Typing "11" lists this entry and items 110 to 114, since all of them contain that
    ''' text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 11"
        __ctrl.Value = "Activity Type 11"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 12. Changing only its Text would relabel it while it still filters on "Activity Type
    ''' 12".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 12"
        __ctrl.Value = "Activity Type 12"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 13, at index 12. These builders run every time the page object is created, so the item
    ''' is rebuilt on each request.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 13"
        __ctrl.Value = "Activity Type 13"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 14. Chosen for a purge, it deletes only rows whose Activity is exactly "Activity Type
    ''' 14", within the other filters and the record cap.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 14"
        __ctrl.Value = "Activity Type 14"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 15, at index 14, shown in a list that opens 340 pixels wide over a 250-pixel box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 15"
        __ctrl.Value = "Activity Type 15"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 16. Its value differs from every other item's, so SelectedValue points to this one
    ''' entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 16"
        __ctrl.Value = "Activity Type 16"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 17. Exporting with it chosen writes every row with this Activity that the grid query
    ''' returns, across all pages, to one Excel file.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 17"
        __ctrl.Value = "Activity Type 17"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 18, at index 17, added after item 17 and before item 19.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 18"
        __ctrl.Value = "Activity Type 18"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 19. With ArchivedData set to 1, the same Activity value filters AuditingArchive instead
    ''' of the live table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 19"
        __ctrl.Value = "Activity Type 19"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 20. Typing "Type 2" keeps this entry along with 2 and 21 to 29: eleven matches, since
    ''' no number above 29 starts with 2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 20"
        __ctrl.Value = "Activity Type 20"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 21, built by control69 and added as item21 in control48.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 21"
        __ctrl.Value = "Activity Type 21"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 22. With MaximumRecords at 50, a search on it lists at most the 50 newest matching
    ''' rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 22"
        __ctrl.Value = "Activity Type 22"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 23, at index 22. With AllowCustomText off, the box's value comes from entries like this
    ''' one rather than from typed text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 23"
        __ctrl.Value = "Activity Type 23"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 24"
        __ctrl.Value = "Activity Type 24"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 25. The box has MarkFirstMatch off, so typing "25" filters the list but does not mark
    ''' this entry as the match.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 25"
        __ctrl.Value = "Activity Type 25"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 26, at index 25. A Search with it chosen returns the grid to page 1 before binding.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 26"
        __ctrl.Value = "Activity Type 26"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 27. If a begin date is also set, rows must have this Activity and an AuditDate on or
    ''' after that date.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 27"
        __ctrl.Value = "Activity Type 27"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 28, from control76; 76 minus 48 gives the item number.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 28"
        __ctrl.Value = "Activity Type 28"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 29, the last of the twenties; item 30 comes from the next builder, control78.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 29"
        __ctrl.Value = "Activity Type 29"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 30. Typing "0" keeps twenty entries, and this is one of them: 10, 20 and so on up to
    ''' 90, then 100 to 110.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 30"
        __ctrl.Value = "Activity Type 30"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 31, at index 30, the first of the thirties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 31"
        __ctrl.Value = "Activity Type 31"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 32. Its label and its filter value are the same string, so rows found with it carry
    ''' exactly this text in their Activity field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 32"
        __ctrl.Value = "Activity Type 32"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 33. Typing "33" lists only this entry, because no other number up to 114 contains that
    ''' digit pair.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 33"
        __ctrl.Value = "Activity Type 33"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 34, at index 33. The skin is applied first, then the label and value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 34"
        __ctrl.Value = "Activity Type 34"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 35, built by control83. A purge with it chosen and no other filters deletes up to
    ''' MaximumRecords of the newest rows with this Activity.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 35"
        __ctrl.Value = "Activity Type 35"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 36. After a history row link, the stored PasswordID filter applies together with this
    ''' Activity until Search clears it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 36"
        __ctrl.Value = "Activity Type 36"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 37, at index 36, added as item37 in control48.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 37"
        __ctrl.Value = "Activity Type 37"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 38. An end date set alongside it keeps rows through the whole end day, because the
    ''' bound is the following midnight and is exclusive.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 38"
        __ctrl.Value = "Activity Type 38"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 39, the last of the thirties; the forties start at the next builder, control88.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 39"
        __ctrl.Value = "Activity Type 39"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 40, at index 39. Typing "Type 4" keeps it along with 4 and 41 to 49.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 40"
        __ctrl.Value = "Activity Type 40"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 41, from control89, added between items 40 and 42.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 41"
        __ctrl.Value = "Activity Type 41"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 42. Its value never names a column; only the fixed key "Activity" in AuditFilter
    ''' reaches the SQL text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 42"
        __ctrl.Value = "Activity Type 42"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 43, at index 42.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 43"
        __ctrl.Value = "Activity Type 43"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 44. Typing "44" lists only this entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 44"
        __ctrl.Value = "Activity Type 44"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 45, built by control93, added between items 44 and 46.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 45"
        __ctrl.Value = "Activity Type 45"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 46. With Platform at All Platforms and Instance at All, only this Activity and any
    ''' other filters that are set narrow the rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 46"
        __ctrl.Value = "Activity Type 46"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 47, at index 46.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 47"
        __ctrl.Value = "Activity Type 47"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 48, at index 47, built by control96.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 48"
        __ctrl.Value = "Activity Type 48"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 49, the last of the forties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 49"
        __ctrl.Value = "Activity Type 49"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 50, at index 49. Typing "Type 5" keeps it along with 5 and 51 to 59.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 50"
        __ctrl.Value = "Activity Type 50"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 51, built by control99.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 51"
        __ctrl.Value = "Activity Type 51"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 52, from control100: the first builder with a three-digit number, while the item labels
    ''' stay two-digit until control148.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 52"
        __ctrl.Value = "Activity Type 52"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 53, at index 52.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 53"
        __ctrl.Value = "Activity Type 53"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 54. A search with it chosen and MaximumRecords set to 0 returns no rows, because LIMIT
    ''' 0 is applied.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 54"
        __ctrl.Value = "Activity Type 54"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 55. Typing "55" lists only this entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 55"
        __ctrl.Value = "Activity Type 55"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 56, from control104.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 56"
        __ctrl.Value = "Activity Type 56"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 57"
        __ctrl.Value = "Activity Type 57"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 58, at index 57.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 58"
        __ctrl.Value = "Activity Type 58"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 59, the last of the fifties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 59"
        __ctrl.Value = "Activity Type 59"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 60. Typing "Type 6" matches it along with 6 and 61 to 69.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 60"
        __ctrl.Value = "Activity Type 60"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 61, from control109.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 61"
        __ctrl.Value = "Activity Type 61"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 62, at index 61.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 62"
        __ctrl.Value = "Activity Type 62"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 63. Its entry is untouched by a Sites change, since only the password list box is
    ''' refilled then.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 63"
        __ctrl.Value = "Activity Type 63"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 64, from control112.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 64"
        __ctrl.Value = "Activity Type 64"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 65, at index 64.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 65"
        __ctrl.Value = "Activity Type 65"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 66. Typing "66" lists only this entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 66"
        __ctrl.Value = "Activity Type 66"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 67, from control115.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 67"
        __ctrl.Value = "Activity Type 67"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 68, at index 67.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 68"
        __ctrl.Value = "Activity Type 68"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 69, the last of the sixties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 69"
        __ctrl.Value = "Activity Type 69"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 70. Typing "Type 7" matches it along with 7 and 71 to 79.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 70"
        __ctrl.Value = "Activity Type 70"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 71, from control119.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 71"
        __ctrl.Value = "Activity Type 71"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 72, at index 71.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 72"
        __ctrl.Value = "Activity Type 72"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 73. Export ignores paging, so the file holds every matching row for it, up to
    ''' MaximumRecords.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 73"
        __ctrl.Value = "Activity Type 73"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 74, from control122.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 74"
        __ctrl.Value = "Activity Type 74"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 75, at index 74.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 75"
        __ctrl.Value = "Activity Type 75"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 76. Changing its Value here changes which stored Activity rows it selects; existing
    ''' rows keep their old text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 76"
        __ctrl.Value = "Activity Type 76"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 77. Typing "77" lists only this entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 77"
        __ctrl.Value = "Activity Type 77"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 78, at index 77.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 78"
        __ctrl.Value = "Activity Type 78"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 79, the last of the seventies.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 79"
        __ctrl.Value = "Activity Type 79"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 80. Typing "Type 8" matches it along with 8 and 81 to 89.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 80"
        __ctrl.Value = "Activity Type 80"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 81, from control129.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 81"
        __ctrl.Value = "Activity Type 81"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 82, at index 81.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 82"
        __ctrl.Value = "Activity Type 82"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 83. With both a begin and an end date set, it keeps rows of this Activity dated from
    ''' the begin day through the end day.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 83"
        __ctrl.Value = "Activity Type 83"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 84, from control132.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 84"
        __ctrl.Value = "Activity Type 84"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 85, at index 84.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 85"
        __ctrl.Value = "Activity Type 85"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 86. The open list is at most 300 pixels tall, so entries this far down are reached by
    ''' scrolling or typing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 86"
        __ctrl.Value = "Activity Type 86"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 87, from control135.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 87"
        __ctrl.Value = "Activity Type 87"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 88. Typing "88" lists only this entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 88"
        __ctrl.Value = "Activity Type 88"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 89, the last of the eighties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 89"
        __ctrl.Value = "Activity Type 89"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 90. Typing "Type 9" matches it along with 9 and 91 to 99.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 90"
        __ctrl.Value = "Activity Type 90"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 91, from control139.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 91"
        __ctrl.Value = "Activity Type 91"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 92, at index 91.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 92"
        __ctrl.Value = "Activity Type 92"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 93. Chosen while the archive is selected, it filters AuditingArchive rows by the same
    ''' text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 93"
        __ctrl.Value = "Activity Type 93"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 94, from control142.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 94"
        __ctrl.Value = "Activity Type 94"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 95, at index 94.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 95"
        __ctrl.Value = "Activity Type 95"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 96. Removing an entry means removing both its builder and its call in control48.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 96"
        __ctrl.Value = "Activity Type 96"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 97, from control145.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 97"
        __ctrl.Value = "Activity Type 97"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 98, at index 97.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 98"
        __ctrl.Value = "Activity Type 98"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 99. Typing "99" lists only this entry; the next builder begins the three-digit labels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 99"
        __ctrl.Value = "Activity Type 99"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 100. Typing "100" lists only this entry, while "10" matches twelve: 10, 100 to 109, and
    ''' 110.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 100"
        __ctrl.Value = "Activity Type 100"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 101, from control149.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 101"
        __ctrl.Value = "Activity Type 101"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 102, at index 101.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 102"
        __ctrl.Value = "Activity Type 102"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 103. A text sort would place 100 to 114 between 10 and 11; insertion order keeps them
    ''' at the end.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 103"
        __ctrl.Value = "Activity Type 103"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 104, from control152.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 104"
        __ctrl.Value = "Activity Type 104"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 105, at index 104.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 105"
        __ctrl.Value = "Activity Type 105"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 106. Chosen for a purge, it deletes matching rows only from the table that ArchivedData
    ''' selects.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 106"
        __ctrl.Value = "Activity Type 106"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 107, from control155.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 107"
        __ctrl.Value = "Activity Type 107"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 108, at index 107.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 108"
        __ctrl.Value = "Activity Type 108"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 109, the last entry whose number starts with "10".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 109"
        __ctrl.Value = "Activity Type 109"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 110. Typing "11" matches it along with 11 and 111 to 114.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 110"
        __ctrl.Value = "Activity Type 110"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 111, from control159.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 111"
        __ctrl.Value = "Activity Type 111"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 112, at index 111.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 112"
        __ctrl.Value = "Activity Type 112"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 113. AuditFilter leaves out the Activity condition only when SelectedValue is empty,
    ''' and this entry, like every other, has a non-empty value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 113"
        __ctrl.Value = "Activity Type 113"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item 114, the last: control48 adds it at index 113, giving 114 entries. A new entry needs
    ''' its own builder plus an Add call placed where it should appear.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Activity Type 114"
        __ctrl.Value = "Activity Type 114"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Activity Type filter box that AuditFilter reads; its items come from control48.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlActivityTypeComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' The inherited WithEvents field is assigned first, so the code-behind refers to this
        ' instance.
        Me.ActivityTypeComboBox = __ctrl
        ' The skin is applied before the properties below, so the explicit settings take
        ' precedence over it.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Posted values are matched back to the control through this ID.
        __ctrl.ID = "ActivityTypeComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The box is 250 pixels wide and the open list 340, which gives the longer labels room.
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(340, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' No postback on selection: the choice waits for Search, Export or Purge, each of which
        ' reads it through AuditFilter.
        __ctrl.AutoPostBack = False
        ' The open list is capped at 300 pixels tall and scrolls beyond that.
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        ' This message is shown while no item is selected.
        __ctrl.EmptyMessage = "- Select Activity Type -"
        ' Typed text keeps every item whose label contains it; for example, "Type 1" keeps 1, 10
        ' to 19, and 100 to 114, which is twenty-six entries.
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ' Typed text is not kept as the box's own value.
        __ctrl.AllowCustomText = False
        ' Typing does not mark the first matching item.
        __ctrl.MarkFirstMatch = False
        ' The items are added after the box's own properties are set, in the order control48 calls
        ' the item builders.
        Me.__BuildControl__control48(__ctrl.Items)
        ' Server controls in this file pass False as the last argument here, and literal fragments
        ' pass True.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 14248, 21014, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' HTML between the Activity Type box and the Sites box: it closes the Activity cell, adds a
    ''' 10-pixel spacer cell, and opens the Sites cell with its bold caption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The line breaks and indentation render as whitespace; only the tags affect the layout.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                            <td valign=""top"" style=""width: 10px;""></td>" & vbCrLf &
            "                                            <td valign=""top"">" & vbCrLf &
            "                                                <div style=""padding-bottom: 3px; font-weight: bold;"">Site Location Activity</div>" & vbCrLf &
            "                                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35262, 386, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the site filter box with no items; Page_Load adds "All Sites" and one item per site
    ''' on the first request.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSites() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' Assigning the WithEvents field connects Sites_SelectedIndexChanged to this instance.
        Me.Sites = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Sites"
        __ctrl.Skin = "Metro"
        ' The box is 150 pixels wide, and the open list is 334 pixels wide.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(150, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(334, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Long site names stay on one line.
        __ctrl.NoWrap = True
        ' Changing the site posts back, so the password list box can be refilled for that site.
        __ctrl.AutoPostBack = True
        ' That postback runs without page validation.
        __ctrl.CausesValidation = False
        ' A site can be found by typing any part of its name.
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ' Typed text is not kept as the value that AuditFilter uses as the SiteID.
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35648, 427, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Sites cell, adds a 10-pixel spacer and opens a middle-aligned cell captioned
    ''' Begin Date.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                            <td valign=""top"" style=""width: 10px;""></td>" & vbCrLf & vbCrLf &
            "                                            <td valign=""middle"">" & vbCrLf &
            "                                                <div style=""padding-bottom: 3px; font-weight: bold;"">Begin Date</div>" & vbCrLf &
            "                                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36075, 377, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Names the begin picker's inner date input "BeginDateInput".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control165(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)

        __ctrl.ID = "BeginDateInput"

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBeginDatePicker() As Global.Telerik.Web.UI.RadDatePicker
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker
        __ctrl = New Global.Telerik.Web.UI.RadDatePicker
        ' The field is assigned first, as with the other controls.
        Me.BeginDatePicker = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BeginDatePicker"
        ' The picker is 110 pixels wide, the same as the end picker.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(110, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        ' The inner input gets its ID before the picker is returned.
        Me.__BuildControl__control165(__ctrl.DateInput)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36452, 272, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Begin Date cell and opens the End Date cell the same way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                            </td>" & vbCrLf & vbCrLf &
            "                                            <td valign=""top"" style=""width: 10px;""></td>" & vbCrLf & vbCrLf &
            "                                            <td valign=""middle"">" & vbCrLf &
            "                                                <div style=""padding-bottom: 3px; font-weight: bold;"">End Date</div>" & vbCrLf &
            "                                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36724, 377, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Names the end picker's inner date input "EndDateInput".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control167(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)

        __ctrl.ID = "EndDateInput"

    End Sub

    ''' <summary>
    ''' Creates the end-date picker. AuditFilter adds a day to its date and compares with &lt;, so
    ''' the chosen day is fully included.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEndDatePicker() As Global.Telerik.Web.UI.RadDatePicker
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker
        __ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.EndDatePicker = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EndDatePicker"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(110, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        Me.__BuildControl__control167(__ctrl.DateInput)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37101, 268, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the End Date cell, adds a narrower 5-pixel spacer and opens a cell with no caption;
    ''' the &lt;br /&gt; takes the caption line's place so the Search link lines up with the inputs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                            </td>" & vbCrLf & vbCrLf &
            "                                            <td valign=""top"" style=""width: 5px;""></td>" & vbCrLf & vbCrLf &
            "                                            <td>" & vbCrLf &
            "                                                <br />" & vbCrLf &
            "                                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37369, 299, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The link's text, "Search".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Search")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37736, 6, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Search link; SearchButton_Click handles its click by clearing the row-link
    ''' filter and rebinding from page 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ' Assigning the WithEvents field connects SearchButton_Click to this link.
        Me.SearchButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchButton"
        ' Styling comes from the stLink2 class.
        __ctrl.CssClass = "stLink2"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' The text literal is added as a parsed child, which the LinkButton renders as its link
        ' content.
        __parser.AddParsedSubObject(Me.__BuildControl__control169())
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37668, 91, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Search cell, the row, the table, a div and the fieldset, adds two line breaks,
    ''' and then closes one more div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                    </table>" & vbCrLf &
            "                                </div>" & vbCrLf &
            "                            </fieldset>" & vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                        </div>" & vbCrLf &
            "                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37759, 357, True)
        Return __ctrl
    End Function

End Class
End Namespace
