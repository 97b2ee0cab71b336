Partial Public Class MyMainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs after a node in the genre tree is selected and works in three steps: set the selection
	''' label, look up a description, then turn the four playback and menu controls off or on. Every
	''' step matches on the node's displayed text compared with localized resource strings, not on
	''' node identity, tag or position. Two nodes with the same text therefore always behave alike,
	''' and editing a resource string changes which node it matches. The selected node is read again
	''' from GenreTree() for every comparison, so one selection can run up to 115 description checks
	''' plus 23 category checks.
	''' </summary>
	Private Sub TreeViewAfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles GenreTree.AfterSelect
		' The label shows one fixed resource prefix followed by the node text. It is set before
		' any matching, so it updates even for nodes that match nothing below.
		GetSelectionLabel().Text = AppText.TextResources.GetText(15328) & GenreTree().SelectedNode.Text
	
		' Each block compares the node text with the text of one resource id and, on a match,
		' shows the text of a second id in the info box. These 115 checks are separate If blocks,
		' not an ElseIf chain, so all of them run on every selection. If two compared strings came
		' out equal, the later block's text is the one left showing. When no block matches, the
		' info box is not cleared and keeps whatever an earlier selection put there.
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(15368) Then

			' The assignment replaces the info box's whole Text rather than appending to it. After
			' a match, the box holds only this description and keeps nothing from the previous
			' selection.
			InfoTextBox().Text = AppText.TextResources.GetText(15400)
			
		End If
		' Every block has the same shape: a compared id, then a shown id that is higher than it.
		' The compared ids rise from block to block, from 15368 in the first block up to 44612 in
		' the last.
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(15452) Then
			
			' A selection makes 115 GetText calls for the comparisons, plus one more for each
			' block that matches. Example: a node matched by exactly one block costs 116 calls in
			' this part.
			InfoTextBox().Text = AppText.TextResources.GetText(15474)
			
		End If
		
		' String = in Visual Basic follows the file's Option Compare setting. Under Binary, the
		' default, a node text that differs from the resource text only in letter case does not
		' match.
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(15896) Then
			
			InfoTextBox().Text = AppText.TextResources.GetText(15920)
			
		End If
		' Example: if the node text equals GetText(16140), this block writes GetText(16164). The
		' 111 blocks after it still run their comparisons, and the box keeps 16164's text unless
		' one of them also matches.
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(16140) Then

			InfoTextBox().Text = AppText.TextResources.GetText(16164)
			
		End If
		' GenreTree() and InfoTextBox() are called again in every block. Each comparison and each
		' write therefore uses whatever those calls return at that moment, not a value cached at
		' the start of the handler.
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(16364) Then

			InfoTextBox().Text = AppText.TextResources.GetText(16392)
			
		End If
		' An exception from any call here ends the handler at that point. The label has already
		' been set, but the remaining blocks and the enable step below do not run, so the four
		' controls keep their previous state.
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(16482) Then

			InfoTextBox().Text = AppText.TextResources.GetText(16510)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(16708) Then

			InfoTextBox().Text = AppText.TextResources.GetText(16728)
			
		End If
		' No block reads the info box before writing it. The box's current text therefore has no
		' effect on which block matches or on what gets written.
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(16802) Then

			InfoTextBox().Text = AppText.TextResources.GetText(16824)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(16946) Then

			InfoTextBox().Text = AppText.TextResources.GetText(16966)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(17066) Then

			InfoTextBox().Text = AppText.TextResources.GetText(17088)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(17156) Then

			InfoTextBox().Text = AppText.TextResources.GetText(17176)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(17200) Then

			InfoTextBox().Text = AppText.TextResources.GetText(17218)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(17272) Then

			' A new description goes in as another If block of the same shape. Its position
			' matters only when its compared text equals another block's compared text, because
			' the block that comes later writes last.
			InfoTextBox().Text = AppText.TextResources.GetText(17294)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(17478) Then

			InfoTextBox().Text = AppText.TextResources.GetText(17500)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(17524) Then

			InfoTextBox().Text = AppText.TextResources.GetText(17552)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(17668) Then

			InfoTextBox().Text = AppText.TextResources.GetText(17694)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(17772) Then

			InfoTextBox().Text = AppText.TextResources.GetText(17806)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(18224) Then

			InfoTextBox().Text = AppText.TextResources.GetText(18250)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(18386) Then

			InfoTextBox().Text = AppText.TextResources.GetText(18408)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(18496) Then

			InfoTextBox().Text = AppText.TextResources.GetText(18522)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(18582) Then

			InfoTextBox().Text = AppText.TextResources.GetText(18610)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(18800) Then

			InfoTextBox().Text = AppText.TextResources.GetText(18818)
			
		End If
		' Example: this is block 23, comparing GetText(19410). A node with that text gets
		' GetText(19428) here, and 92 blocks still follow that could overwrite it.
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(19410) Then

			InfoTextBox().Text = AppText.TextResources.GetText(19428)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(19518) Then

			InfoTextBox().Text = AppText.TextResources.GetText(19534)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(19602) Then

			InfoTextBox().Text = AppText.TextResources.GetText(19620)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(19676) Then

			InfoTextBox().Text = AppText.TextResources.GetText(19692)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(19724) Then

			InfoTextBox().Text = AppText.TextResources.GetText(19758)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(19884) Then

			InfoTextBox().Text = AppText.TextResources.GetText(19908)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(20514) Then

			InfoTextBox().Text = AppText.TextResources.GetText(20536)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(20636) Then

			InfoTextBox().Text = AppText.TextResources.GetText(20654)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(21030) Then

			InfoTextBox().Text = AppText.TextResources.GetText(21062)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(21350) Then

			InfoTextBox().Text = AppText.TextResources.GetText(21374)
			
		End If
		' The handler is wired to AfterSelect, so it runs for keyboard and mouse selection alike.
		' It also runs when code sets GenreTree's SelectedNode. Clicking the node that is already
		' selected raises no AfterSelect, so nothing here is refreshed then.
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(21782) Then

			InfoTextBox().Text = AppText.TextResources.GetText(21820)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(21970) Then

			InfoTextBox().Text = AppText.TextResources.GetText(21998)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(22528) Then

			InfoTextBox().Text = AppText.TextResources.GetText(22552)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(23100) Then

			InfoTextBox().Text = AppText.TextResources.GetText(23130)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(23180) Then

			InfoTextBox().Text = AppText.TextResources.GetText(23204)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(23364) Then

			InfoTextBox().Text = AppText.TextResources.GetText(23378)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(23778) Then

			InfoTextBox().Text = AppText.TextResources.GetText(23806)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(23848) Then

			InfoTextBox().Text = AppText.TextResources.GetText(23860)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(24250) Then

			InfoTextBox().Text = AppText.TextResources.GetText(24276)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(24352) Then

			InfoTextBox().Text = AppText.TextResources.GetText(24376)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(24596) Then

			' This block is the 43rd. It shows GetText(24620) when the node text equals
			' GetText(24596).
			InfoTextBox().Text = AppText.TextResources.GetText(24620)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(25068) Then

			InfoTextBox().Text = AppText.TextResources.GetText(25092)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(25174) Then

			InfoTextBox().Text = AppText.TextResources.GetText(25212)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(25396) Then

			InfoTextBox().Text = AppText.TextResources.GetText(25416)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(25582) Then

			InfoTextBox().Text = AppText.TextResources.GetText(25606)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(25686) Then

			InfoTextBox().Text = AppText.TextResources.GetText(25716)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(25796) Then

			InfoTextBox().Text = AppText.TextResources.GetText(25830)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(25872) Then

			InfoTextBox().Text = AppText.TextResources.GetText(25896)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(26392) Then

			InfoTextBox().Text = AppText.TextResources.GetText(26414)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(26442) Then

			InfoTextBox().Text = AppText.TextResources.GetText(26456)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(27002) Then

			' The shown text goes into the box exactly as GetText returns it, with no trimming or
			' formatting here. Any line breaks or layout come only from the resource text and the
			' box's own settings.
			InfoTextBox().Text = AppText.TextResources.GetText(27018)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(27554) Then

			InfoTextBox().Text = AppText.TextResources.GetText(27578)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(27864) Then

			InfoTextBox().Text = AppText.TextResources.GetText(27892)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(28176) Then

			InfoTextBox().Text = AppText.TextResources.GetText(28202)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(28308) Then

			InfoTextBox().Text = AppText.TextResources.GetText(28332)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(28624) Then

			InfoTextBox().Text = AppText.TextResources.GetText(28652)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(28926) Then

			InfoTextBox().Text = AppText.TextResources.GetText(28936)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(28998) Then

			InfoTextBox().Text = AppText.TextResources.GetText(29020)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(29164) Then

			InfoTextBox().Text = AppText.TextResources.GetText(29182)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(29556) Then

			InfoTextBox().Text = AppText.TextResources.GetText(29590)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(29866) Then

			InfoTextBox().Text = AppText.TextResources.GetText(29896)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(30164) Then

			InfoTextBox().Text = AppText.TextResources.GetText(30200)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(30512) Then

			InfoTextBox().Text = AppText.TextResources.GetText(30540)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(30828) Then

			InfoTextBox().Text = AppText.TextResources.GetText(30864)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(31148) Then

			InfoTextBox().Text = AppText.TextResources.GetText(31174)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(31438) Then

			InfoTextBox().Text = AppText.TextResources.GetText(31458)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(31716) Then

			InfoTextBox().Text = AppText.TextResources.GetText(31744)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(32008) Then

			InfoTextBox().Text = AppText.TextResources.GetText(32042)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(32328) Then

			InfoTextBox().Text = AppText.TextResources.GetText(32360)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(32632) Then

			InfoTextBox().Text = AppText.TextResources.GetText(32664)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(32950) Then

			' No description block touches the label or the four controls, which are set only
			' before and after this run. The blocks can therefore be reordered without changing
			' the label or the enable state.
			InfoTextBox().Text = AppText.TextResources.GetText(32976)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(33246) Then

			InfoTextBox().Text = AppText.TextResources.GetText(33280)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(33566) Then

			InfoTextBox().Text = AppText.TextResources.GetText(33598)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(33880) Then

			InfoTextBox().Text = AppText.TextResources.GetText(33914)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(34226) Then

			InfoTextBox().Text = AppText.TextResources.GetText(34262)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(34552) Then

			InfoTextBox().Text = AppText.TextResources.GetText(34584)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(34866) Then

			InfoTextBox().Text = AppText.TextResources.GetText(34904)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(35198) Then

			InfoTextBox().Text = AppText.TextResources.GetText(35230)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(35512) Then

			InfoTextBox().Text = AppText.TextResources.GetText(35542)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(35820) Then

			InfoTextBox().Text = AppText.TextResources.GetText(35854)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(36140) Then

			' Each matching block makes its two GetText lookups with different ids. Changing the
			' resource for a compared id does not change the text that gets shown, and changing
			' the shown id's resource does not change which node matches.
			InfoTextBox().Text = AppText.TextResources.GetText(36178)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(36472) Then

			InfoTextBox().Text = AppText.TextResources.GetText(36502)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(36780) Then

			InfoTextBox().Text = AppText.TextResources.GetText(36810)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(37088) Then

			InfoTextBox().Text = AppText.TextResources.GetText(37116)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(37390) Then

			InfoTextBox().Text = AppText.TextResources.GetText(37418)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(37692) Then

			InfoTextBox().Text = AppText.TextResources.GetText(37720)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(37994) Then

			InfoTextBox().Text = AppText.TextResources.GetText(38026)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(38308) Then

			InfoTextBox().Text = AppText.TextResources.GetText(38340)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(38622) Then

			InfoTextBox().Text = AppText.TextResources.GetText(38646)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(38912) Then

			InfoTextBox().Text = AppText.TextResources.GetText(38946)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(39232) Then

			InfoTextBox().Text = AppText.TextResources.GetText(39252)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(39630) Then

			InfoTextBox().Text = AppText.TextResources.GetText(39652)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(40094) Then

			InfoTextBox().Text = AppText.TextResources.GetText(40124)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(40392) Then

			InfoTextBox().Text = AppText.TextResources.GetText(40428)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(40708) Then

			InfoTextBox().Text = AppText.TextResources.GetText(40742)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(41018) Then

			InfoTextBox().Text = AppText.TextResources.GetText(41054)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(41334) Then

			InfoTextBox().Text = AppText.TextResources.GetText(41370)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(41650) Then

			InfoTextBox().Text = AppText.TextResources.GetText(41688)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(41972) Then

			InfoTextBox().Text = AppText.TextResources.GetText(42010)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(42294) Then

			InfoTextBox().Text = AppText.TextResources.GetText(42322)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(42586) Then

			InfoTextBox().Text = AppText.TextResources.GetText(42622)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(42954) Then

			' Block 104 compares GetText(42954) and shows GetText(42968). Eleven blocks follow it.
			InfoTextBox().Text = AppText.TextResources.GetText(42968)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(43408) Then

			InfoTextBox().Text = AppText.TextResources.GetText(43430)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(43822) Then

			InfoTextBox().Text = AppText.TextResources.GetText(43838)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(43884) Then

			InfoTextBox().Text = AppText.TextResources.GetText(43910)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(43932) Then

			InfoTextBox().Text = AppText.TextResources.GetText(43950)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44036) Then

			InfoTextBox().Text = AppText.TextResources.GetText(44058)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44208) Then

			InfoTextBox().Text = AppText.TextResources.GetText(44234)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44330) Then

			InfoTextBox().Text = AppText.TextResources.GetText(44356)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44420) Then

			InfoTextBox().Text = AppText.TextResources.GetText(44432)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44472) Then

			InfoTextBox().Text = AppText.TextResources.GetText(44492)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44544) Then

			InfoTextBox().Text = AppText.TextResources.GetText(44560)
			
		End If
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44612) Then

			' A match in this last block cannot be overwritten by another description, because no
			' block follows it. The category chain below never writes the box either.
			InfoTextBox().Text = AppText.TextResources.GetText(44628)
			
		End If
		' The description checks above do not affect what happens here, so a text can both receive
		' a description and be treated as a category. This part is one If/ElseIf chain, so exactly
		' one branch runs. Each of the 23 category texts disables the same four controls, the
		' tree menu's two items included. Any other text falls through to the Else.
		If GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44680) Then

			' Every category branch sets the same four controls to False. No earlier state is
			' saved, so the only way back to enabled is a later selection that reaches the Else.
			' Example: picking a category disables the tree menu, Add to Favorites and Play; picking a
			' station next enables all four again.
			SettingsMenuItem().Enabled = False
			' Example: a node whose text equals GetText(44680) stops at this first test. The chain
			' then costs one comparison, and the 22 ElseIf tests below are skipped.
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44712) Then

			' The four assignments are independent Enabled properties, and nothing in this handler
			' reads them in between. Their order within a branch therefore has no effect.
			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44734) Then

			' In the ListsAndIni part, SettingsMenuItem.Click and AddToFavoritesMenuItem.Click
			' both call AddToMyFavorites, and ExitMenuItem.Click calls PlayMyRadio. A disabled
			' item raises no Click, so these paths are closed while a category is selected.
			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44748) Then

			' GenreTree.DoubleClick calls PlayMyRadio directly, without checking any of these
			' Enabled values. Disabling the four controls here does not stop that path.
			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44762) Then

			' ElseIf stops at the first equal text. A text equal to two category strings takes
			' only the first branch, but the outcome is the same because every branch assigns
			' identical values.
			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44784) Then

			' Setting Enabled to the value it already has leaves the control as it is. Selecting
			' one category after another keeps all four disabled with no visible change.
			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44802) Then

			' Example: a text equal to GetText(44802) reaches this branch after seven comparisons,
			' counting 44680 through 44802.
			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44820) Then

			' Adding a category takes both a tree node with that text and a branch here. The new
			' branch's place in the chain changes only how many comparisons run before it, not the
			' result.
			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44844) Then

			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44856) Then

			' Example: GetText(44856) is the tenth category test, so a node with that text runs
			' ten comparisons before disabling the controls.
			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44868) Then

			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44882) Then

			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44896) Then

			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44918) Then

			' A disabled Button is drawn greyed and raises no Click. PlayButton therefore cannot
			' be used until a later selection reaches the Else.
			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44938) Then

			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44954) Then

			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44968) Then

			' The category ids rise from 44680 to 45082, and all of them are higher than the last
			' description id, 44612.
			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(44986) Then

			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(45000) Then

			' Example: GetText(45000) is the 19th category test.
			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(45014) Then

			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(45030) Then

			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(45054) Then

			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		ElseIf GenreTree().SelectedNode.Text = AppText.TextResources.GetText(45082) Then

			' This last branch runs only after the 22 tests above it have failed, so a text equal
			' to GetText(45082) costs all 23 category comparisons.
			SettingsMenuItem().Enabled = False
			AddToFavoritesMenuItem().Enabled = False
			ExitMenuItem().Enabled = False
			PlayButton().Enabled = False

		Else
			' This is the only place the controls are re-enabled. Any text not listed in the chain
			' counts as a station here, including a text with no matching description above. A new
			' category must be added as another ElseIf branch, or selecting it will leave all four
			' controls enabled.
			SettingsMenuItem().Enabled = True
			' Re-enabling this item lets its Click reach AddToMyFavorites again.
			AddToFavoritesMenuItem().Enabled = True
			' Re-enabling this item lets its Click reach PlayMyRadio again, the same call the
			' tree's DoubleClick makes.
			ExitMenuItem().Enabled = True
			' Reaching this line means all 23 category tests have failed. Example: a station node
			' runs 115 description checks and 23 category checks before Play is enabled.
			PlayButton().Enabled = True
		End If
	End Sub
End Class
