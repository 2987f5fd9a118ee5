''' <summary>
''' Shows a dialog listing instruments of one type from the shared instruments dataset, so the user
''' can pick one to open. The constructor stores the requested type and the IDs already open. The
''' Load handler then copies the matching rows into a hashtable of ID to label, drops the open IDs,
''' adds a "(new)" entry and fills the list view. Custom targets take a separate path that shows a
''' details view grouped by the first letter of each target's type. Selecting or double-clicking an
''' item stores its Name, and the OK button returns that Name through SelectedInstrument once
''' something is chosen.
''' </summary>
Public Class frmOpenInstrument
    Private mboolWinXP As Boolean = OSFeature.Feature.IsPresent(OSFeature.Themes)
    Private htblInstruments() As Hashtable
    Private intHtblPosition As Integer = 0
    ''' <summary>
    ''' IDs already open elsewhere; their entries are removed from the table before the list is
    ''' filled.
    ''' </summary>
    Private zarOpenInstruments As New ArrayList
    ''' <summary>
    ''' Keyed by instrument ID with the display label as value; Hashtable.Add throws if two rows
    ''' share an ID.
    ''' </summary>
    Private htblOpenedInstruments As New Hashtable
    Private strSelectedInstrument As String
    Private strInstrumentToOpen As String

	Public Sub New(ByVal InstrumentType As String, ByVal OpenInstruments As ArrayList)

		' This call is required by the Windows Form Designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.
		Me.strInstrumentToOpen = InstrumentType
		Me.zarOpenInstruments = OpenInstruments

	End Sub

	Private Sub Ok_Button_Click(ByVal sender As System.Object, _
								ByVal e As System.EventArgs) _
								Handles OK_Button.Click

		' A string never assigned is Nothing, which VB's = treats as equal to String.Empty, so
		' this also catches the case where no item was ever selected.
		If strSelectedInstrument = String.Empty Then
			MessageBox.Show("Please select an instrument.")
			Exit Sub
		Else
			Me.DialogResult = Windows.Forms.DialogResult.OK
		End If

		Me.Close()
	End Sub

	Private Sub Cancel_Button_Click(ByVal sender As System.Object, _
									ByVal e As System.EventArgs) _
									Handles Cancel_Button.Click
		Me.DialogResult = Windows.Forms.DialogResult.Cancel

		Me.Close()
	End Sub

	''' <summary>
	''' Returns the chosen item's Name: an instrument ID, the type string for the new entry, or NewA
	''' to NewE for a new target.
	''' </summary>
	Friend ReadOnly Property SelectedInstrument() As Object
		Get
			Return strSelectedInstrument
		End Get
	End Property

	Private Sub frmOpenInstrument_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
		Handles Me.Load

		Dim intCount As Integer

		Select Case Me.strInstrumentToOpen
			Case "GPS"
				intCount = InstrumentsData.dtGPS.Rows.Count
				For Each rowGPS As dsInstruments.dtGPSRow In InstrumentsData.dtGPS.Rows
					' A null label is replaced by the ID in the shared dataset row itself, so
					' later readers of that row also see the ID as its label.
					If rowGPS.IsDescriptionNull Then
						rowGPS.Description = rowGPS.ID
					End If
					Me.htblOpenedInstruments.Add(rowGPS.ID, rowGPS.Description)
				Next

			Case "Heading"
				intCount = InstrumentsData.dtHeading.Rows.Count
				For Each rowHeading As dsInstruments.dtHeadingRow In InstrumentsData.dtHeading.Rows
					If rowHeading.IstbTagNull Then
						rowHeading.tbTag = rowHeading.ID
					End If
					Me.htblOpenedInstruments.Add(rowHeading.ID, rowHeading.tbTag)
				Next

			Case "Radar"
				intCount = InstrumentsData.dtRadar.Rows.Count
				For Each rowRadar As dsInstruments.dtRadarRow In InstrumentsData.dtRadar.Rows
					If rowRadar.IstbTagNull Then
						rowRadar.tbTag = rowRadar.ID
					End If
					Me.htblOpenedInstruments.Add(rowRadar.ID, rowRadar.tbTag)
				Next

			Case "Sounder"
				intCount = InstrumentsData.dtSounder.Rows.Count
				For Each rowSounder As dsInstruments.dtSounderRow In InstrumentsData.dtSounder.Rows
					If rowSounder.IstbTagNull Then
						rowSounder.tbTag = rowSounder.ID
					End If
					Me.htblOpenedInstruments.Add(rowSounder.ID, rowSounder.tbTag)
				Next

			Case "VBW"
				intCount = InstrumentsData.dtVelocity.Rows.Count
				For Each rowVBW As dsInstruments.dtVelocityRow In InstrumentsData.dtVelocity.Rows
					If rowVBW.IstbTagNull Then
						rowVBW.tbTag = rowVBW.ID
					End If
					Me.htblOpenedInstruments.Add(rowVBW.ID, rowVBW.tbTag)
				Next

			Case "MWV"
				intCount = InstrumentsData.dtWeather.Rows.Count
				For Each rowWMV As dsInstruments.dtWeatherRow In InstrumentsData.dtWeather.Rows
					If rowWMV.IstbTagNull Then
						rowWMV.tbTag = rowWMV.ID
					End If
					Me.htblOpenedInstruments.Add(rowWMV.ID, rowWMV.tbTag)
				Next

			Case "Custom Target"
				intCount = InstrumentsData.dtTarget.Rows.Count
				For Each rowTarget As dsInstruments.dtTargetRow In InstrumentsData.dtTarget.Rows
					If rowTarget.IstbNameNull Then
						rowTarget.tbName = rowTarget.ID
					End If
					' The value is the type followed by the name, e.g. Type "B" and name "Buoy"
					' give "BBuoy"; FillTargetList and SetGroups rely on the first character being
					' the type letter.
					Me.htblOpenedInstruments.Add(rowTarget.ID, rowTarget.Type & rowTarget.tbName)
				Next

			Case "Custom"
				intCount = InstrumentsData.dtCustom.Rows.Count
				For Each rowCurrentInstrument As dsInstruments.dtCustomRow In InstrumentsData.dtCustom.Rows
					If rowCurrentInstrument.IstbTagNull Then
						rowCurrentInstrument.tbTag = rowCurrentInstrument.ID
					End If
					Me.htblOpenedInstruments.Add(rowCurrentInstrument.ID, rowCurrentInstrument.tbTag)
				Next

			' An empty type leaves the table empty and skips the "(new)" entry below, so the list
			' shows nothing; an unknown type exits before the list view is configured.
			Case ""

			Case Else
				Exit Sub
		End Select

		' Removal runs before the "(new)" and NewA to NewE entries are added, so those are never
		' filtered out.
		For Each strOpenInstrument As String In Me.zarOpenInstruments
			If Me.htblOpenedInstruments.ContainsKey(strOpenInstrument) Then
				Me.htblOpenedInstruments.Remove(strOpenInstrument)
			End If
		Next

		If Me.strInstrumentToOpen = "Custom Target" Then
			Me.FillTargetList()
			Exit Sub
		End If

		If Me.strInstrumentToOpen <> "" Then
			' Keyed by the type string itself, so choosing this entry returns e.g. "Radar" rather
			' than an ID.
			Me.htblOpenedInstruments.Add(Me.strInstrumentToOpen, "(new)")
		End If

		Me.lvInstrumentsToOpen.View = View.LargeIcon
		Me.lvInstrumentsToOpen.LargeImageList = Me.imlInstruments
		Me.lvInstrumentsToOpen.MultiSelect = False
		Me.lvInstrumentsToOpen.Sorting = SortOrder.Ascending

		For Each de As DictionaryEntry In Me.htblOpenedInstruments
			' The icon key is "ico" plus the first three characters of the key, e.g. key "GPS1"
			' gives "icoGPS".
			Dim strImageKey As String = "ico" & Mid(CStr(de.Key), 1, 3)
			Me.lvInstrumentsToOpen.Items.Add(CStr(de.Key), CStr(de.Key & ": " & de.Value), strImageKey)
		Next
	End Sub

	Private Sub lvInstrumentsToOpen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
		Handles lvInstrumentsToOpen.SelectedIndexChanged

		Try
			' When the selection is cleared, SelectedItems is empty and indexing throws; the empty
			' Catch keeps the last selected name.
			Me.strSelectedInstrument = CStr(Me.lvInstrumentsToOpen.SelectedItems.Item(0).Name)
		Catch
		End Try
	End Sub

	Private Sub lvInstrumentsToOpen_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles lvInstrumentsToOpen.DoubleClick

		Try
			Me.strSelectedInstrument = CStr(Me.lvInstrumentsToOpen.SelectedItems.Item(0).Name)
		Catch
		End Try
		' Routes through the OK handler, so a double-click that selects nothing gets the same
		' empty-selection check.
		Me.Ok_Button_Click(sender, e)
	End Sub

	''' <summary>
	''' Builds the details view for custom targets, with one column and five groups whose indices 0
	''' to 4 match the type letters A to E that SetGroups reads.
	''' </summary>
	Private Sub FillTargetList()

		Dim lvColumnHeader As System.Windows.Forms.ColumnHeader
		Dim lvItem As ListViewItem

		Me.lvInstrumentsToOpen.View = View.Details
		Me.lvInstrumentsToOpen.Sorting = SortOrder.Ascending

		lvColumnHeader = New System.Windows.Forms.ColumnHeader
		lvColumnHeader.Text = "Instrument"
		lvColumnHeader.Width = Me.lvInstrumentsToOpen.Width - 22
		Me.lvInstrumentsToOpen.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {lvColumnHeader})

		Me.lvInstrumentsToOpen.Groups.Add(CStr(0), "Group A")
		Me.lvInstrumentsToOpen.Groups.Add(CStr(1), "Group B")
		Me.lvInstrumentsToOpen.Groups.Add(CStr(2), "Group C")
		Me.lvInstrumentsToOpen.Groups.Add(CStr(3), "Group D")
		Me.lvInstrumentsToOpen.Groups.Add(CStr(4), "Group E")

		Me.htblOpenedInstruments.Add("NewA", "AType(new)")
		Me.htblOpenedInstruments.Add("NewB", "BType(new)")
		Me.htblOpenedInstruments.Add("NewC", "CType(new)")
		Me.htblOpenedInstruments.Add("NewD", "DType(new)")
		Me.htblOpenedInstruments.Add("NewE", "EType(new)")

		For Each de As DictionaryEntry In Me.htblOpenedInstruments
			lvItem = New ListViewItem
			lvItem.Name = CStr(de.Key)
			' New entries keep their whole value, while stored targets drop the leading type
			' letter, so "BBuoy" with ID T7 shows as "T7 - Buoy".
			If de.Value.ToString.EndsWith("(new)") Then
				lvItem.Text = CStr(de.Key) & " - " & Mid(CStr(de.Value), 1)
			Else
				lvItem.Text = CStr(de.Key) & " - " & Mid(CStr(de.Value), 2)
			End If
			Me.lvInstrumentsToOpen.Items.Add(lvItem)
		Next

		Me.SetGroups(0)
	End Sub

	''' <summary>
	''' Puts each item in a group chosen from the first letter of its type.
	''' </summary>
	Private Sub SetGroups(ByVal intGroup As Integer)

		Dim strType As String
		Dim intGroupIndex As Integer
		Dim arrText() As String
		Dim strCode As String
		Dim lvItem As New ListViewItem

		For Each lvItem In Me.lvInstrumentsToOpen.Items
			If lvItem.Text.EndsWith("(new)") Then
				strType = Mid(lvItem.Text, 1, 4)
				' For new entries the type is the last ten characters of the text, e.g. "NewA -
				' AType(new)" (17 characters) gives Mid from 8 for 10, "AType(new)"; the text is
				' then shortened to "(new)" while Name still holds NewA.
				strType = Mid(lvItem.Text, lvItem.Text.Length - 9, 10)
				lvItem.Text = "(new)"
			Else
				arrText = lvItem.Text.Split(" "c)
				' The ID is the text before the first space, and the type is looked up again in
				' the hashtable by that ID.
				strType = CStr(Me.htblOpenedInstruments(arrText(0)))
			End If

			strCode = Mid(strType, 1, 1)
			' A letter outside A to E leaves intGroupIndex at the previous item's value, or at 0
			' for the first item.
			Select Case strCode
				Case "A", "a"
					intGroupIndex = 0
				Case "B", "b"
					intGroupIndex = 1
				Case "C", "c"
					intGroupIndex = 2
				Case "D", "d"
					intGroupIndex = 3
				Case "E", "e"
					intGroupIndex = 4
			End Select

			lvItem.Group = Me.lvInstrumentsToOpen.Groups(intGroupIndex)
		Next
	End Sub
End Class
