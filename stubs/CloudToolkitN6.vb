' Stand-in for the CloudToolkitN6 button library (CloudDesktopButton), which is not available here.
' Only the properties that FrmSaveBank and FrmSaveCheckBook set exist. The style properties are
' kept but not drawn: the button paints itself as an ordinary Button, with ControlText as its
' text and Icon as its image. Global: the library's namespace, outside the project's root namespace.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.CloudToolkitN6

    ''' <summary>
    ''' Bouton "bureau" : un Button ordinaire, image au-dessus du texte.
    ''' </summary>
    Public Class CloudDesktopButton
        Inherits Button

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageAboveText
            ImageAlign = ContentAlignment.MiddleCenter
            TextAlign = ContentAlignment.BottomCenter
        End Sub

        ' Réglages de style de la bibliothèque d'origine : conservés, sans effet sur le dessin.
        <DefaultValue(0)> Public Property AnimationSpeed As Integer
        <DefaultValue(0)> Public Property BackgroundOpacity As Integer
        <DefaultValue(0)> Public Property BackgroundOpacity_MouseDown As Integer
        Public Property BorderColor As Color
        <DefaultValue(0)> Public Property BorderOpacity As Integer
        <DefaultValue(0)> Public Property BorderWidth As Integer
        <DefaultValue(0)> Public Property CornerRadius As Integer
        <DefaultValue(False)> Public Property DrawBlackTextBackground As Boolean
        Public Property FillColor As Color

        ''' <summary>Texte du bouton (le Text du Button).</summary>
        Public Property ControlText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        ''' <summary>Image du bouton (l'Image du Button).</summary>
        Public Property Icon As Image
            Get
                Return Image
            End Get
            Set(value As Image)
                Image = value
            End Set
        End Property

    End Class

End Namespace
