''' <summary>
''' Declares CompanyInfoForm as a class that adds no members.
''' </summary>
Class CompanyInfoForm

End Class
