''' <summary>
''' Lists three outcomes an evaluation dialog can report: Exit, Continue and InstallLicense.
''' </summary>
Public Enum EvaluationDialogResult
	[Exit]
	[Continue]
	InstallLicense
End Enum
