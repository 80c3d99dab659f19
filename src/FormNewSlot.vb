''' <summary>
''' A dialog that gathers settings for a new city slot (a filtered name, whether to start on an
''' empty map, and which scenario to load) and holds them in public fields for a caller to read. The
''' name box rewrites its own text as it changes and enables OK only while it is non-empty. The
''' starting-map combo updates the map fields and the preview image. OK and Cancel each play a
''' sound, set DialogResult and close.
''' </summary>
Public Class FormNewSlot

	Public SlotNum As Integer = 1
	Public SelName As String = "NEW CITY"
	Public IsEmptyMap As Boolean = True
	''' <summary>
	''' Defaults match combo index 0: an empty map with Freeland as the scenario.
	''' </summary>
	Public ScnID As Components.ScenarioType = SCURK.Components.ScenarioType.Freeland

	Public Sub New()
		Me.InitializeComponent()
	End Sub

	Public Sub New(ByVal num As Integer)
		Me.InitializeComponent()
		Me.SlotNum = num
	End Sub

	Private Sub FormNewSlot_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		Me.LabelSlotNum.Text = CStr(Me.SlotNum)
	End Sub

	Private Sub TextBoxName_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxName.TextChanged
		Dim allowedChars As New List(Of Char)
		' Only uppercase letters, digits, comma, period, hyphen and space survive; lowercase
		' letters are dropped, not converted.
		allowedChars.AddRange(New String("0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ,.- ").ToCharArray)
		Dim newtext As String = ""

		For i As Integer = 0 To Me.TextBoxName.TextLength - 1
			If allowedChars.Contains(Me.TextBoxName.Text.Chars(i)) Then
				newtext &= Me.TextBoxName.Text.Chars(i)
			End If
		Next

		' The caret moves left by the number of removed characters; typing "a" at the end of "AB"
		' gives SelectionStart 3, one removal, and a caret of 2. Reassigning Text raises
		' TextChanged again, but that pass removes nothing, so it stops.
		Dim caret As Integer = Me.TextBoxName.SelectionStart - (Me.TextBoxName.TextLength - newtext.Length)
		If newtext <> Me.TextBoxName.Text Then
			Me.TextBoxName.Text = newtext
			Me.TextBoxName.SelectionStart = Math.Max(0, caret)
		End If
		Me.SelName = newtext
		Me.ButtonOK.Enabled = (Me.TextBoxName.TextLength > 0)
	End Sub

	Private Sub ComboBoxStartingMap_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles ComboBoxStartingMap.KeyPress
		' Swallowing keys means the user can choose only from the list.
		e.Handled = True
	End Sub

	Private Sub ComboBoxStartingMap_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxStartingMap.SelectedIndexChanged
		If Me.ComboBoxStartingMap.SelectedIndex >= 0 Then
			Select Case Me.ComboBoxStartingMap.SelectedIndex
				Case 0
					Me.IsEmptyMap = True
					Me.ScnID = SCURK.Components.ScenarioType.Freeland
				Case Else
					Me.IsEmptyMap = False
					' Items after the first map in order onto ScenarioType values, so index 3
					' becomes value 2.
					Me.ScnID = CType(CUShort(Me.ComboBoxStartingMap.SelectedIndex - 1), Components.ScenarioType)
			End Select

			If Me.IsEmptyMap Then
				Me.PBoxPreview.BackgroundImage = My.Resources.prv_s0
			Else
				Select Case Me.ScnID
					Case SCURK.Components.ScenarioType.SanFrancisco
						Me.PBoxPreview.BackgroundImage = My.Resources.prv_s1
					Case SCURK.Components.ScenarioType.Bern
						Me.PBoxPreview.BackgroundImage = My.Resources.prv_s2
					Case SCURK.Components.ScenarioType.Tokyo
						Me.PBoxPreview.BackgroundImage = My.Resources.prv_s3
					Case SCURK.Components.ScenarioType.Detroit
						Me.PBoxPreview.BackgroundImage = My.Resources.prv_s4
					Case SCURK.Components.ScenarioType.Boston
						Me.PBoxPreview.BackgroundImage = My.Resources.prv_s5
					Case SCURK.Components.ScenarioType.Rio
						Me.PBoxPreview.BackgroundImage = My.Resources.prv_s6
					Case SCURK.Components.ScenarioType.LasVegas
						Me.PBoxPreview.BackgroundImage = My.Resources.prv_s7
					Case SCURK.Components.ScenarioType.Freeland
						Me.PBoxPreview.BackgroundImage = My.Resources.prv_s8
				End Select
			End If
		End If
	End Sub

	Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCancel.Click
		My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
		Me.DialogResult = DialogResult.Cancel
		Me.Close()
	End Sub

	Private Sub ButtonOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOK.Click
		My.Computer.Audio.Play(My.Resources.sPick, AudioPlayMode.Background)
		Me.DialogResult = DialogResult.OK
		Me.Close()
	End Sub
End Class
