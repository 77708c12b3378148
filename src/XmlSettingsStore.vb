Option Explicit On 
Option Strict On

Imports System.Xml

Public NotInheritable Class XmlSettingsStore

#Region " Member Variables "

    Private ReadOnly chtCategories As Hashtable
    Private ReadOnly chtPayments As Hashtable

#End Region

#Region " Constructor "

    Public Sub New()
        Me.chtCategories = New Hashtable()
        Me.chtPayments = New Hashtable()
    End Sub

#End Region

#Region " Properties "

    ''' <summary>
    ''' Changes made through this table are what Save writes.
    ''' </summary>
    Public ReadOnly Property PrimaryValues() As Hashtable
        Get
            ' Just return a reference
            Return Me.chtCategories
        End Get
    End Property

    Public ReadOnly Property SecondaryValues() As Hashtable
        Get
            ' Just return a reference
            Return Me.chtPayments
        End Get
    End Property

#End Region

#Region " Public Methods "

    Public Sub Save(ByVal fileName As String)
        ' Save the information

        ' Set up the writer
        Dim writer As New XmlTextWriter(fileName, Nothing)
        writer.Formatting = Formatting.Indented

        ' Write the XML document start
        writer.WriteStartDocument()
        writer.WriteStartElement(CharCodeConverter.ROOT)

        ' Write the category information
        writer.WriteStartElement(CharCodeConverter.CATEGORIES_ROOT)
        writer.WriteAttributeString(CharCodeConverter.COUNT_ATTRIBUTE, XmlConvert.ToString(Me.chtCategories.Count))
        Dim ienKeys As System.Collections.IEnumerator = Me.chtCategories.Keys.GetEnumerator()
        Dim idx, count As Integer

        ' Write each in turn
        count = Me.chtCategories.Count
        For idx = 0 To count - 1
            ienKeys.MoveNext()
            ' Every stored value must be a boxed Decimal or this cast throws InvalidCastException.
            writer.WriteElementString(ienKeys.Current.ToString, _
                XmlConvert.ToString(DirectCast(Me.chtCategories(ienKeys.Current), Decimal)))
        Next
        writer.WriteEndElement()

        ' Write the payment method information
        writer.WriteStartElement(CharCodeConverter.PAYMENTS_ROOT)
        writer.WriteAttributeString(CharCodeConverter.PAYMENT_COUNT_ATTRIBUTE, XmlConvert.ToString(Me.chtPayments.Count))
        ienKeys = Me.chtPayments.Keys.GetEnumerator()

        ' Write each in turn
        count = Me.chtPayments.Count
        For idx = 0 To count - 1
            ienKeys.MoveNext()
            writer.WriteElementString(ienKeys.Current.ToString, _
                XmlConvert.ToString(DirectCast(Me.chtPayments(ienKeys.Current), Decimal)))
        Next
        ' Closing the document also ends the open payments and root elements.
        writer.WriteEndDocument()
        writer.Close()

    End Sub

    Public Sub Load(ByVal fileName As String)
        ' Load the information

        ' Set up the reader
        Dim reader As New XmlTextReader(fileName)
        ' No resolver, so external DTDs or entities referenced by the file are not fetched.
        reader.XmlResolver = Nothing

        ' A malformed file shows a warning instead of throwing, and entries read before the error
        ' stay in the tables.
        Try

            ' An entry's name is its element's name, and its table the section element around it.
            Dim strName As String = String.Empty
            Dim strTable As String = String.Empty

            Do While reader.Read()

                Select Case reader.NodeType

                    Case XmlNodeType.Element
                        If reader.Depth = 1 Then strTable = reader.Name Else strName = reader.LocalName

                    Case XmlNodeType.Text
                        ' This is an entry to load
                        Dim decValue As Decimal

                        Try
                            ' The text is read as an XML decimal, so it does not depend on the
                            ' current culture; for example "0.05" becomes 0.05D.
                            decValue = XmlConvert.ToDecimal(reader.Value)
                        Catch ex As FormatException
                            ' Invalid file
                            Throw New XmlException(ex.Message, ex)
                        Catch ex As OverflowException
                            Throw New XmlException(ex.Message, ex)
                        End Try

                        If strTable = CharCodeConverter.CATEGORY_ENTRY Then
                            ' The first value for a name wins, and entries already in the table
                            ' are never replaced, so loading adds to the current rates rather than
                            ' resetting them.
                            If Not Me.chtCategories.Contains(strName) Then
                                Me.chtCategories(strName) = decValue
                            End If
                        ElseIf strTable = CharCodeConverter.PAYMENT_ENTRY Then
                            If Not Me.chtPayments.Contains(strName) Then
                                Me.chtPayments(strName) = decValue
                            End If
                        End If

                    Case XmlNodeType.EndElement

                    Case XmlNodeType.Attribute

                End Select

            Loop

        Catch ex As XmlException

            ' Notify of error
            System.Windows.Forms.MessageBox.Show( _
                CharCodeConverter.LOAD_ERROR_TEXT, _
                CharCodeConverter.LOAD_ERROR_TITLE, _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Warning)

        End Try

        reader.Close()
    End Sub

#End Region

End Class
