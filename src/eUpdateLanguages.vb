''' <summary>
''' Choices 0 to 3 for showing or getting language updates.
''' </summary>
Public Enum eUpdateLanguages
	eShowNone = 0
	eShowNew = 1
	eShowAll = 2
	eGetNew = 3
End Enum
