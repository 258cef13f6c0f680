Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>The file dialogs of the screens for users on a remote client (the standard dialog, owned by the active screen).</summary>
    Public MustInherit Class JalnorexFileDialog
        Implements IDisposable

        ''' <summary>
        ''' The wrapped dialog, chosen by the subclass constructor and kept for the wrapper's
        ''' lifetime; every property below reads and writes it directly, so the values set before
        ''' ShowDialog are the ones the dialog opens with.
        ''' </summary>
        Protected ReadOnly m_Dialog As FileDialog

        Protected Sub New(ByVal dialog As FileDialog)
            m_Dialog = dialog
        End Sub

        Public Property FileName As String
            Get
                Return m_Dialog.FileName
            End Get
            Set(ByVal value As String)
                m_Dialog.FileName = value
            End Set
        End Property

        Public Property Filter As String
            Get
                Return m_Dialog.Filter
            End Get
            Set(ByVal value As String)
                m_Dialog.Filter = value
            End Set
        End Property

        Public Property InitialDirectory As String
            Get
                Return m_Dialog.InitialDirectory
            End Get
            Set(ByVal value As String)
                m_Dialog.InitialDirectory = value
            End Set
        End Property

        Public Property Title As String
            Get
                Return m_Dialog.Title
            End Get
            Set(ByVal value As String)
                m_Dialog.Title = value
            End Set
        End Property

        Public Function ShowDialog() As DialogResult
            ' The owner is whatever form is active at the moment of the call, so callers pass no
            ' window; FileName holds the chosen path when the result is OK.
            Return m_Dialog.ShowDialog(Form.ActiveForm)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Releases the wrapped dialog, so a Using block around the wrapper is enough to free
            ' it.
            m_Dialog.Dispose()
        End Sub

    End Class

    ''' <summary>The save dialog of the screens.</summary>
    Public Class JalnorexSaveFileDialog
        Inherits JalnorexFileDialog

        Public Sub New()
            ' The base keeps this SaveFileDialog as m_Dialog; only this variant exposes
            ' DefaultExt, the extension the dialog adds to a typed name that has none.
            MyBase.New(New SaveFileDialog())
        End Sub

        Public Property DefaultExt As String
            Get
                Return m_Dialog.DefaultExt
            End Get
            Set(ByVal value As String)
                m_Dialog.DefaultExt = value
            End Set
        End Property

    End Class

    ''' <summary>The open dialog of the screens.</summary>
    Public Class JalnorexOpenFileDialog
        Inherits JalnorexFileDialog

        Public Sub New()
            MyBase.New(New OpenFileDialog())
        End Sub

    End Class

End Namespace
