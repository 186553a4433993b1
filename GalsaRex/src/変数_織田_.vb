''' <summary>
''' Holds values shared across the program: trackbar position and width, mouse coordinates, one
''' instance each of three forms, and integer flags marking whether each form was launched.
''' </summary>
Module 変数_織田_
    Public TrackBarX As Integer
    Public TrackBarY As Integer
    Public TrackBarW As Integer
    Public WinSmall As New SmallerForm
    Public WinGkT As New Gk_Timer
    Public WinGkPh As New GkPh
    Public MouX As Integer 'マウスX座標
    Public MouY As Integer 'マウスY座標
    Public oMGkPh As Integer   'GkPh起動
    Public oMGkT As Integer 'GK_Timer起動
    Public omSmaller As Integer  'SmallerForm起動
End Module
