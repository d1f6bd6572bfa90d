Partial Public Class vsarashi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers attach with Handles clauses. Assigning a new control to one of
    ''' these fields moves those handlers onto it and detaches them from the old control.
    ''' </summary>
    Friend WithEvents bo1 As System.Windows.Forms.PictureBox
    Friend WithEvents bo2 As System.Windows.Forms.PictureBox
    Friend WithEvents bo3 As System.Windows.Forms.PictureBox
    Friend WithEvents point As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handlers can update these
    ''' labels directly. Ticks never overlap, but a slow handler stalls painting and clicks until it
    ''' returns.
    ''' </summary>
    Friend WithEvents go1 As System.Windows.Forms.Timer
    Friend WithEvents mato1 As System.Windows.Forms.Label
    Friend WithEvents mato2 As System.Windows.Forms.Label
    Friend WithEvents mato3 As System.Windows.Forms.Label
    Friend WithEvents mato4 As System.Windows.Forms.Label
    Friend WithEvents mato5 As System.Windows.Forms.Label
    Friend WithEvents mato6 As System.Windows.Forms.Label
    Friend WithEvents mato7 As System.Windows.Forms.Label
    Friend WithEvents mato8 As System.Windows.Forms.Label
    Friend WithEvents mato9 As System.Windows.Forms.Label
    Friend WithEvents mato10 As System.Windows.Forms.Label
    Friend WithEvents mato11 As System.Windows.Forms.Label
    Friend WithEvents mato12 As System.Windows.Forms.Label
    Friend WithEvents mato13 As System.Windows.Forms.Label
    Friend WithEvents mato14 As System.Windows.Forms.Label
    Friend WithEvents mato15 As System.Windows.Forms.Label
    Friend WithEvents mato16 As System.Windows.Forms.Label
    Friend WithEvents mato17 As System.Windows.Forms.Label
    Friend WithEvents mato18 As System.Windows.Forms.Label
    Friend WithEvents ten1 As System.Windows.Forms.Label
    Friend WithEvents ten2 As System.Windows.Forms.Label
    Friend WithEvents ten3 As System.Windows.Forms.Label
    Friend WithEvents ten4 As System.Windows.Forms.Label
    Friend WithEvents ten5 As System.Windows.Forms.Label
    Friend WithEvents ten6 As System.Windows.Forms.Label
    Friend WithEvents ten7 As System.Windows.Forms.Label
    Friend WithEvents ten8 As System.Windows.Forms.Label
    Friend WithEvents ten9 As System.Windows.Forms.Label
    Friend WithEvents ten10 As System.Windows.Forms.Label
    Friend WithEvents ten11 As System.Windows.Forms.Label
    Friend WithEvents ten12 As System.Windows.Forms.Label
    Friend WithEvents ten13 As System.Windows.Forms.Label
    Friend WithEvents ten14 As System.Windows.Forms.Label
    Friend WithEvents ten15 As System.Windows.Forms.Label
    Friend WithEvents ten16 As System.Windows.Forms.Label
    Friend WithEvents ten17 As System.Windows.Forms.Label
    Friend WithEvents ten18 As System.Windows.Forms.Label
    Friend WithEvents st As System.Windows.Forms.Label
    Friend WithEvents rten18 As System.Windows.Forms.Label
    Friend WithEvents rten17 As System.Windows.Forms.Label
    Friend WithEvents rten16 As System.Windows.Forms.Label
    Friend WithEvents rten15 As System.Windows.Forms.Label
    Friend WithEvents rten14 As System.Windows.Forms.Label
    Friend WithEvents rten13 As System.Windows.Forms.Label
    Friend WithEvents rten12 As System.Windows.Forms.Label
    Friend WithEvents rten11 As System.Windows.Forms.Label
    Friend WithEvents rten10 As System.Windows.Forms.Label
    Friend WithEvents rten9 As System.Windows.Forms.Label
    Friend WithEvents rten8 As System.Windows.Forms.Label
    Friend WithEvents rten7 As System.Windows.Forms.Label
    Friend WithEvents rten6 As System.Windows.Forms.Label
    Friend WithEvents rten5 As System.Windows.Forms.Label
    Friend WithEvents rten4 As System.Windows.Forms.Label
    Friend WithEvents rten3 As System.Windows.Forms.Label
    Friend WithEvents rten2 As System.Windows.Forms.Label
    Friend WithEvents rten1 As System.Windows.Forms.Label
    Friend WithEvents rpoint As System.Windows.Forms.Label
    Friend WithEvents ido As System.Windows.Forms.Timer
    Friend WithEvents rou As System.Windows.Forms.Label
    Friend WithEvents rou1 As System.Windows.Forms.Label
    Friend WithEvents rou2 As System.Windows.Forms.Label
    Friend WithEvents rou3 As System.Windows.Forms.Label
    Friend WithEvents rou4 As System.Windows.Forms.Label
    Friend WithEvents rou5 As System.Windows.Forms.Label
    Friend WithEvents pa As System.Windows.Forms.Label
    ''' <summary>
    ''' pat2 and pat1 are Protected Friend, not Friend like the other fields, so forms derived from
    ''' this one can also reach them. Narrowing them would cut off that access.
    ''' </summary>
    Protected Friend WithEvents pat2 As System.Windows.Forms.Timer
    Protected Friend WithEvents pat1 As System.Windows.Forms.Timer
    Friend WithEvents round1 As System.Windows.Forms.Label
    Friend WithEvents round2 As System.Windows.Forms.Label
    Friend WithEvents round3 As System.Windows.Forms.Label
    Friend WithEvents round4 As System.Windows.Forms.Label
    Friend WithEvents round5 As System.Windows.Forms.Label
    Friend WithEvents total2 As System.Windows.Forms.Label
    Friend WithEvents total1 As System.Windows.Forms.Label
    Friend WithEvents go2 As System.Windows.Forms.Timer
    Friend WithEvents go3 As System.Windows.Forms.Timer
    Friend WithEvents hoko As System.Windows.Forms.Label
End Class
