Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.ComponentModel.ToolboxArgumentAttribute
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

End Class
