''' <summary>
''' A row control that shows a label, a price and an allergen text; each property setter stores its
''' value and copies it straight into the matching on-screen label.
''' </summary>
Public Class ctRow

#Region " Private vars "

    Private m_label As String = String.Empty
    Private m_price As Decimal = 0
    Private m_allergen As String = String.Empty
    Private m_font_size As Decimal = 15

#End Region

#Region " Constructor "

    Public Sub New()
        InitializeComponent()
        ' The designer labels are blanked after InitializeComponent, so a new row shows nothing
        ' until its properties are set.
        Me.lblText.Text = String.Empty
        Me.lblPrice.Text = String.Empty
        Me.lblAllergen.Text = String.Empty
    End Sub

#End Region

#Region "Properties"

    Public Property Label As String
        Get
            Return m_label
        End Get
        Set(value As String)
            m_label = value
            Me.lblText.Text = m_label
        End Set
    End Property

    Public Property Price As Decimal
        Get
            Return m_price
        End Get
        Set(value As Decimal)
            m_price = value
            ' A zero price hides the price text, while 3.5 shows " € 3.50".
            If m_price <> 0 Then
                Me.lblPrice.Text = " € " & FormatNumber(m_price, 2)
            Else
                Me.lblPrice.Text = String.Empty
            End If
        End Set
    End Property

    Public Property Allergen As String
        Get
            Return m_allergen
        End Get
        Set(value As String)
            ' The getter returns the lowercased text, so "Gluten" reads back as "gluten".
            m_allergen = value.ToLower
            Me.lblAllergen.Text = m_allergen
        End Set
    End Property

#End Region

End Class
