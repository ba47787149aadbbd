Partial Class ProblemReviewal
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblSDWithinInits As System.Windows.Forms.Label
    Friend WithEvents lblSDWithinPriorDistrn As System.Windows.Forms.Label
    Friend WithEvents sepVBarSDWithin As System.Windows.Forms.Panel
    Friend WithEvents lblSDBetween As System.Windows.Forms.Label
    Friend WithEvents lblSymbol4SD As System.Windows.Forms.Label
    Friend WithEvents lblSD4VariablesWithGlobalMean As System.Windows.Forms.Label
    Friend WithEvents lblSymbol4SDExplanation As System.Windows.Forms.Label
End Class
