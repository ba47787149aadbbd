' Form fields, mostly label arrays that start empty, plus a constructor that builds the designer
' controls and a Dispose override that frees them.
Option Strict Off
Option Explicit On
Partial Public Class ProblemReviewal
	Inherits System.Windows.Forms.Form

	Friend No As Integer = -1
	Private FirstLoad As Boolean = True
	Private AnyIndividualMeans As Boolean = False
	Private AnyGlobalMean As Boolean = False
	''' <summary>
	''' VB array bounds are inclusive, so each (1, 9) array has 2 by 10 slots and each (9) array has
	''' 10. Every slot is Nothing until code assigns a label.
	''' </summary>
	Private BelowDetectionLimitInit(1, 9) As System.Windows.Forms.Label
	Private BelowDetectionLimitPrior(1, 9) As System.Windows.Forms.Label
	Private DetectionLimit(9) As System.Windows.Forms.Label
	Private HigherMeanIn(1, 9) As System.Windows.Forms.Label
	Private lblBeta(1, 9) As System.Windows.Forms.Label
	Private lblExposed(9) As System.Windows.Forms.Label
	Private lblUnexposed(9) As System.Windows.Forms.Label
	Private lblTestname(9) As System.Windows.Forms.Label
	Private PopMeanInit(1, 9) As System.Windows.Forms.Label
	Private PopMeanPrior(1, 9) As System.Windows.Forms.Label
	Private SDBetweenInit(1, 9) As System.Windows.Forms.Label
	Private SDBetweenPrior(1, 9) As System.Windows.Forms.Label
	Private SDWithinInit(1, 9) As System.Windows.Forms.Label
	Private SDWithinPrior(1, 9) As System.Windows.Forms.Label

	Sub New()
		' This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' The component list is released only on an explicit Dispose, not during finalization. The
		' base Dispose runs in both cases.
		If disposing Then
			If Not components Is Nothing Then
				components.dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
End Class
