Namespace webLordaNorRetaguarda

End Namespace
