' Stand-in for the DHTML Edit ActiveX control's wrapper class, which can't be had here (no COM,
' no ActiveX). It holds the document's HTML and shows it read-only as plain text; it does not render
' or edit HTML.
Namespace AxDHTMLEDLib

    Public Class AxDHTMLEdit
        Inherits System.Windows.Forms.Control

        Private ReadOnly pr_txtDocument As New System.Windows.Forms.TextBox With {
            .Multiline = True, .ReadOnly = True, .ScrollBars = System.Windows.Forms.ScrollBars.Both,
            .Dock = System.Windows.Forms.DockStyle.Fill}

        Public Sub New()
            Controls.Add(pr_txtDocument)
        End Sub

        ''' <summary>The document's HTML source.</summary>
        Public Property DocumentHTML As String
            Get
                Return pr_txtDocument.Text
            End Get
            Set(ByVal value As String)
                pr_txtDocument.Text = value
            End Set
        End Property

    End Class

End Namespace
