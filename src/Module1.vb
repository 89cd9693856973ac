' Shared state for the form: the first six lists are filled in step by 创建动态组, so index i of each
' holds row i's controls, and the numeric fields start at zero.
Option Compare Text

Module Module1
    Public 序列1 As New ArrayList
    Public 角text1 As New ArrayList
    Public 轴X1 As New ArrayList
    Public 轴Y1 As New ArrayList
    Public 轴Z1 As New ArrayList
    Public 坐标G1 As New ArrayList
    Public 序列2 As New ArrayList
    Public 角text2 As New ArrayList
    Public 轴X2 As New ArrayList
    Public 轴Y2 As New ArrayList
    Public 轴Z2 As New ArrayList
    Public 坐标G2 As New ArrayList


    Public 智能计算1X = 0
    Public 智能计算1Z = 0

    Public 智能计算3角度 = 0
    Public 智能计算3X = 0
    Public 智能计算3Z = 0


    Public 智能计算2X = 0
    Public 智能计算2Z = 0
    Public 智能计算2长 = 0
    Public 智能计算2销 = 0

End Module
