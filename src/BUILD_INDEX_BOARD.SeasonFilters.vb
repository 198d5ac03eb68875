' Holds filter-expression strings over the [CBTriodionQ] and [cbdayQ] columns, kept as form fields
' for code elsewhere in the class to combine into row filters; the constructor builds the designer
' controls and Dispose releases them.
Partial Public Class BUILD_INDEX_BOARD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A row passes only if [CBTriodionQ] matches none of the listed values; each continued piece
    ''' must begin with " And " for the concatenation to stay valid.
    ''' </summary>
    Dim ExcludePENTECOSTARION As String = "[CBTriodionQ] <> 77 And [CBTriodionQ] <> 78 And [CBTriodionQ] <> 79 And [CBTriodionQ] <> 80 And [CBTriodionQ] <> 81 And [CBTriodionQ] <> 82 And [CBTriodionQ] <> 83 And [CBTriodionQ] <> 84 And [CBTriodionQ] <> 90" &
        " And [CBTriodionQ] <> 91 And [CBTriodionQ] <> 98 And [CBTriodionQ] <> 101 And [CBTriodionQ] <> 105" &
        " And [CBTriodionQ] <> 112 And [CBTriodionQ] <> 115 And [CBTriodionQ] <> 116 And [CBTriodionQ] <> 119" &
        " And [CBTriodionQ] <> 124 And [CBTriodionQ] <> 125 And [CBTriodionQ] <> 126 And [CBTriodionQ] <> 132" &
        " And [CBTriodionQ] <> 133 And [CBTriodionQ] <> 137 And [CBTriodionQ] <> 140 And [CBTriodionQ] <> 144"
    Dim ExcludeTriodion As String = " Not ([CBTriodionQ] > 6 and [CBTriodionQ] < 77)"
    Dim IncludeTriodion As String = "([CBTriodionQ] > 6 and [CBTriodionQ] < 77)"
    ''' <summary>
    ''' Value 25 is carved out of 24–76, so [CBTriodionQ] 25 with [cbdayQ] 3 fails this and matches
    ''' OutsideLent; both reject [cbdayQ] 0 and 6.
    ''' </summary>
    Dim DuringLent As String = "(([CBTriodionQ] > 23 and [CBTriodionQ] < 77) and [CBTriodionQ] <> 25 And ([cbdayQ] <> 0 And [cbdayQ] <> 6))"
    Dim OutsideLent As String = "((([CBTriodionQ] < 24 or [CBTriodionQ] > 76) or [CBTriodionQ] = 25) and ([cbdayQ] <> 0 And [cbdayQ] <> 6))"
    Dim IncludePENTECOSTARION As String = "([CBTriodionQ] > 76 and [CBTriodionQ] < 145)"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Designer components are released only on explicit disposal, while the base form is
            ' always disposed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
