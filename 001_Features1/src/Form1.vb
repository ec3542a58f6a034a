' Drives a demo form of button controls: two timers keep assigning random themes, caption and icon
' positions, icon size and alpha values, and the load handler sets a multilingual caption. The
' split button's arrow opens a panel menu under it, and picking an item or clicking the form hides
' the menu again.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports System.Resources

Public Class Form1

	<STAThread()> _
	Public Shared Sub Main()
		Application.Run(New Form1())
	End Sub

	Public Sub New()
		MyBase.New()
		
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		
	End Sub
	
	Private Sub tmrTheme_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTheme.Tick
		Randomize(Rnd())
		' Rnd returns values in [0, 1), so n ranges over 0 to 46 and serves both as the ThemeName
		' index and as the enum value, so the caption matches the theme only if both follow the
		' same order.
		Dim n As Integer = CInt(Int(Rnd() * 47))
		scButton.z_Caption = scButton.ThemeName(n)
		scButton.ButtonTheme = CType(n, SonicClickUltraButton.ButtonThemesSC)
	End Sub
	
	Private Sub tmrCustomPos_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCustomPos.Tick
		Randomize(Rnd())
		AxSonicClickUltra20.z_CaptionPosLeft = CInt(200 * Rnd())
		AxSonicClickUltra20.CaptionPosTop = CInt(70 * Rnd())
		
		' Gives an icon size from 20 to 60.
		AxSonicClickUltra15.z_IconSize = CInt(20 + (40 * Rnd()))
		' Keeps the icon offset within the left and top halves; a width of 120 gives 0 to 60.
		AxSonicClickUltra15.z_IconPosX = CInt((AxSonicClickUltra15.Width / 2) * Rnd())
		AxSonicClickUltra15.IconPosY = CInt((AxSonicClickUltra15.Height / 2) * Rnd())
		AxSonicClickUltra17.AlphaValue = CInt(255 * Rnd())
		
	End Sub
	
	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
		AxSonicClickUltra18.Caption = "Thai ภาษาไทย" & vbCrLf & "Hebrew עברית" & vbCrLf & "Russian Русский" & vbCrLf & "Greek Ελληνικά"
		AxSonicClickUltra18.ToolTip = AxSonicClickUltra18.z_Caption
		
	End Sub
	
	Private Sub scSplitButton_ArrowMouseDown(ByVal sender As Object, ByVal e As AxSonicClickUltraButton.__SonicClickUltra_ArrowMouseDownEvent) Handles scSplitButton.ArrowMouseDown
		' Lines up the menu's right edge with the button's; for Left 100, Width 80 and a menu
		' width of 120, the menu's Left is 60.
		gpMenu.Left = scSplitButton.Left + scSplitButton.Width - gpMenu.Width
		gpMenu.Top = scSplitButton.Top + scSplitButton.Height
		
		gpMenu.Visible = True
	End Sub
	
	''' <summary>
	''' Clicking the form background closes an open menu.
	''' </summary>
	Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
		gpMenu.Visible = False
	End Sub
	
	Private Sub mnuItem1_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItem1.ClickEvent
		' Hides the menu before the caption changes, as every item handler does.
		gpMenu.Visible = False
		scSplitButton.Caption = "Menu Item 1"
	End Sub
	
	Private Sub mnuItem2_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItem2.ClickEvent
		gpMenu.Visible = False
		scSplitButton.Caption = "Menu Item 2"
	End Sub
	
	Private Sub mnuItem3_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItem3.ClickEvent
		gpMenu.Visible = False
		scSplitButton.Caption = "Menu Item 3"
	End Sub
	
	Private Sub mnuItem4_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItem4.ClickEvent
		gpMenu.Visible = False
		scSplitButton.Caption = "Menu Item 4"
	End Sub
	
	Private Sub scAccessKey_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scAccessKey.ClickEvent
		MsgBox("Access Key Pressed !")
	End Sub
	
End Class
