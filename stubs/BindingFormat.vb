' Stand-in for the parts of the .NET Framework's Windows Forms data binding that Mono's Binding
' lacks and that 登録's designer bindings rely on: a Boolean or DBNull value bound to a CheckState
' property (the seven 利用日 boxes) is shown as Checked, Unchecked or Indeterminate and read back as
' True, False or DBNull; an empty text box bound to an Integer column (整理番号, 事業所番号, ...) is
' read back as DBNull, not refused. Mono's Binding asks TypeDescriptor for a converter; these are
' handed in by type description providers before the first 登録 is built (Mono cannot resolve a
' converter named by an attribute in this assembly). Compiled into the program off Windows only.
Partial Public Class 登録

    Shared Sub New()
        ComponentModel.TypeDescriptor.AddProvider(New ConverterProvider(GetType(CheckState), New CheckStateConverter()), GetType(CheckState))
        ComponentModel.TypeDescriptor.AddProvider(New ConverterProvider(GetType(Integer), New EmptyAsNullInt32Converter()), GetType(Integer))
    End Sub

    Private Class ConverterProvider
        Inherits ComponentModel.TypeDescriptionProvider

        Private ReadOnly converter As ComponentModel.TypeConverter

        Public Sub New(ByVal type As Type, ByVal converter As ComponentModel.TypeConverter)
            MyBase.New(ComponentModel.TypeDescriptor.GetProvider(type))
            Me.converter = converter
        End Sub

        Public Overrides Function GetTypeDescriptor(ByVal objectType As Type, ByVal instance As Object) As ComponentModel.ICustomTypeDescriptor
            Return New ConverterDescriptor(MyBase.GetTypeDescriptor(objectType, instance), Me.converter)
        End Function
    End Class

    Private Class ConverterDescriptor
        Inherits ComponentModel.CustomTypeDescriptor

        Private ReadOnly converter As ComponentModel.TypeConverter

        Public Sub New(ByVal parent As ComponentModel.ICustomTypeDescriptor, ByVal converter As ComponentModel.TypeConverter)
            MyBase.New(parent)
            Me.converter = converter
        End Sub

        Public Overrides Function GetConverter() As ComponentModel.TypeConverter
            Return Me.converter
        End Function
    End Class

    Private Class CheckStateConverter
        Inherits ComponentModel.EnumConverter

        Public Sub New()
            MyBase.New(GetType(CheckState))
        End Sub

        Public Overrides Function CanConvertFrom(ByVal context As ComponentModel.ITypeDescriptorContext, ByVal sourceType As Type) As Boolean
            Return sourceType Is GetType(Boolean) OrElse sourceType Is GetType(DBNull) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function ConvertFrom(ByVal context As ComponentModel.ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object) As Object
            If TypeOf value Is Boolean Then Return If(CBool(value), CheckState.Checked, CheckState.Unchecked)
            If TypeOf value Is DBNull Then Return CheckState.Indeterminate
            Return MyBase.ConvertFrom(context, culture, value)
        End Function

        Public Overrides Function CanConvertTo(ByVal context As ComponentModel.ITypeDescriptorContext, ByVal destinationType As Type) As Boolean
            Return destinationType Is GetType(Boolean) OrElse MyBase.CanConvertTo(context, destinationType)
        End Function

        Public Overrides Function ConvertTo(ByVal context As ComponentModel.ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object
            If destinationType Is GetType(Boolean) Then
                If CType(value, CheckState) = CheckState.Indeterminate Then Return DBNull.Value
                Return CType(value, CheckState) = CheckState.Checked
            End If
            Return MyBase.ConvertTo(context, culture, value, destinationType)
        End Function
    End Class

    Private Class EmptyAsNullInt32Converter
        Inherits ComponentModel.Int32Converter

        Public Overrides Function ConvertFrom(ByVal context As ComponentModel.ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object) As Object
            If TypeOf value Is String AndAlso CStr(value).Trim() = "" Then Return DBNull.Value
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

End Class
