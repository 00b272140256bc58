''' <summary>
''' The topic window that cathelp and fieldhelp fill: the same list as fieldhlp.
''' </summary>
Friend Class helpform
	Inherits fieldhlp
End Class
