#If _MyType = "Empty" Then


Namespace My
	''' <summary>
	''' Module used to define the properties that are available in the My Namespace for Empty projects.
	''' </summary>
	''' <remarks></remarks>
	<Global.Microsoft.VisualBasic.HideModuleName()> _
	Module MyApplication
	End Module

End Namespace
#End If
