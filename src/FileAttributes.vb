Imports System.Runtime.InteropServices

<StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
Public Structure SHFILEINFO
    Public hIcon As IntPtr
    Public iIcon As Integer
    Public dwAttributes As UInteger
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=260)> Public szDisplayName As String
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=80)> Public szTypeName As String
End Structure

Public Class FileAttributes
    '文件的图标；不是文件的路径得到默认图标
    Public Shared Function getIcon(ByVal 路径 As String) As Icon
        Try
            If IO.File.Exists(路径) Then Return Icon.ExtractAssociatedIcon(路径)
        Catch ex As Exception
        End Try
        Return SystemIcons.Application
    End Function
End Class
