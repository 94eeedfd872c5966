''' <summary>
''' Holds an output object and a text encoding, both set only by the constructor.
''' </summary>
Class XmlTextWriter
   Private _p1 As Object
   Private _encoding As System.Text.Encoding

   Public Sub New(ByVal p1 As Object, ByVal encoding As System.Text.Encoding)
      _p1 = p1
      _encoding = encoding
   End Sub
End Class
