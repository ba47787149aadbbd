' Declares the state of a Windows Forms window as a partial class: a public integer, a component
' container, one panel and forty-one labels. The labels form two groups of twenty, Init and Prior,
' and each group pairs an E label with a U label for every digit from 0 to 9. One further label
' stands apart from both groups. Because the class is partial, further members of this type can be
' declared in other source files and are merged into it at compile time.
Partial Public Class ProblemReviewal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public, so any code holding the form can read or set it directly; it starts at 0 when the
    ''' form is created.
    ''' </summary>
    Public TestNo As Integer

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bound with Handles receive this control's events, and Friend makes
    ''' these fields visible to the whole assembly, not just this class.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The Init labels are declared as E/U pairs for each digit, running from 9 down to 0 with the
    ''' two letters interleaved.
    ''' </summary>
    Friend WithEvents PopMeanInitU9 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitE9 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitU8 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitE8 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitU7 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitE7 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitU6 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitE6 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitU5 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitE5 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitU4 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitE4 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitU3 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitE3 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitU2 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitE2 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitU1 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitE1 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitU0 As System.Windows.Forms.Label
    Friend WithEvents PopMeanInitE0 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Prior group lists all ten U labels before its ten E labels; field declaration order has
    ''' no effect on behaviour.
    ''' </summary>
    Friend WithEvents PopMeanPriorU9 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorU8 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorU7 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorU6 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorU5 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorU4 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorU3 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorU2 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorU1 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorU0 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorE9 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorE8 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorE7 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorE6 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorE5 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorE4 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorE3 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorE2 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorE1 As System.Windows.Forms.Label
    Friend WithEvents PopMeanPriorE0 As System.Windows.Forms.Label

End Class
