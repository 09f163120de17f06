' WPF user control whose visual content is defined in its paired XAML markup.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Controls.Primitives
Imports System.Windows.Ink
Imports System.Windows.Media.Animation

Partial Public Class UserControl1
	Inherits UserControl
	Public Sub New()
		' Loads the XAML content; named elements stay null until this call runs.
		Me.InitializeComponent()
	End Sub
End Class
