' Defines a single operation for applying settings to a supplied Graphics object.
Option Strict On

Imports System.Drawing

Namespace GraphicsImprovements
    Public Interface IGraphicsOptions

        Sub SetGraphicsOptions(ByVal pGraphics As Graphics)

    End Interface

End Namespace
