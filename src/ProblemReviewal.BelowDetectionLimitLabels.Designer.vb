Partial Class ProblemReviewal
    Inherits System.Windows.Forms.Form

#Region "Form Variables - Declared as WithEvents"
    Friend WithEvents SDWithinInitU9 As System.Windows.Forms.Label
    Friend WithEvents SDWithinInitU8 As System.Windows.Forms.Label
    Friend WithEvents SDWithinInitU7 As System.Windows.Forms.Label
    Friend WithEvents SDWithinInitU6 As System.Windows.Forms.Label
    Friend WithEvents SDWithinInitU5 As System.Windows.Forms.Label
    Friend WithEvents SDWithinInitU4 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitU9 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitE9 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitU8 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitE8 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitU7 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitE7 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitU6 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitE6 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitU5 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitE5 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitU4 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitE4 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitU3 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitE3 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitU2 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitE2 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitU1 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitE1 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitU0 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitInitE0 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorU9 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorU8 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorU7 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorU6 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorU5 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorU4 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorU3 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorU2 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorU1 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorU0 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorE9 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorE8 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorE7 As System.Windows.Forms.Label
    Friend WithEvents BelowDetectionLimitPriorE6 As System.Windows.Forms.Label
#End Region
End Class
