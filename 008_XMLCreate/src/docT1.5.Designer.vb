Partial Public Class docT1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T1_OperationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Containerized() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ContainerizedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Containerized' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ContainerizedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorderVesselName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.BorderVesselNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BorderVesselName' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.BorderVesselNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorderVesselFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.BorderVesselFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BorderVesselFlag' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.BorderVesselFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InlandTransportModeID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.InlandTransportModeIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InlandTransportModeID' in table 'T1_Operation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.InlandTransportModeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorderTransportModeID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.BorderTransportModeIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BorderTransportModeID' in table 'T1_Operation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.BorderTransportModeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorderTransportMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.BorderTransportModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BorderTransportMode' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.BorderTransportModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InlandTransportMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.InlandTransportModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InlandTransportMode' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.InlandTransportModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlaceOfLoading() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.PlaceOfLoadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceOfLoading' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.PlaceOfLoadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepartureCustom() As String
            Get
                Return CType(Me(Me.tableT1_Operation.DepartureCustomColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.DepartureCustomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DestinationCustom() As String
            Get
                Return CType(Me(Me.tableT1_Operation.DestinationCustomColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.DestinationCustomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ControlResultCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ControlResultCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlResultCode' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ControlResultCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArrivalDateLimit() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ArrivalDateLimitColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArrivalDateLimit' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ArrivalDateLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SealsNumber() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.SealsNumberColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SealsNumber' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.SealsNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalGrossMass() As Decimal
            Get
                Return CType(Me(Me.tableT1_Operation.TotalGrossMassColumn),Decimal)
            End Get
            Set
                Me(Me.tableT1_Operation.TotalGrossMassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LRN() As String
            Get
                Return CType(Me(Me.tableT1_Operation.LRNColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.LRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationOfGoodsCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.LocationOfGoodsCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationOfGoodsCode' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.LocationOfGoodsCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationofGoods() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.LocationofGoodsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationofGoods' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.LocationofGoodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AuthorisedLocationOfGoods() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.AuthorisedLocationOfGoodsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuthorisedLocationOfGoods' in table 'T1_Operation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.AuthorisedLocationOfGoodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomsSubPlace() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.CustomsSubPlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomsSubPlace' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.CustomsSubPlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationDate() As Date
            Get
                Return CType(Me(Me.tableT1_Operation.DeclarationDateColumn),Date)
            End Get
            Set
                Me(Me.tableT1_Operation.DeclarationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclarationPlace() As String
            Get
                Return CType(Me(Me.tableT1_Operation.DeclarationPlaceColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.DeclarationPlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorderVesselType() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.BorderVesselTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BorderVesselType' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.BorderVesselTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIN' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecificCircumstanceIndicatorID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.SpecificCircumstanceIndicatorIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecificCircumstanceIndicatorID' in table 'T1_Operation' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.SpecificCircumstanceIndicatorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecificCircumstanceIndicator() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.SpecificCircumstanceIndicatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecificCircumstanceIndicator' in table 'T1_Operation' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.SpecificCircumstanceIndicatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransportChargesPaymentTypeID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.TransportChargesPaymentTypeIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransportChargesPaymentTypeID' in table 'T1_Operation' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.TransportChargesPaymentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransportChargesPaymentType() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.TransportChargesPaymentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransportChargesPaymentType' in table 'T1_Operation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.TransportChargesPaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommercialReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.CommercialReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommercialReference' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.CommercialReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Security() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.SecurityColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Security' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.SecurityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConveyanceReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.ConveyanceReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConveyanceReference' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.ConveyanceReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlaceOfUnloading() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.PlaceOfUnloadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceOfUnloading' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.PlaceOfUnloadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T1ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableT1_Operation.T1IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableT1_Operation.T1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RepresentativeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.RepresentativeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RepresentativeName' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.RepresentativeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RepresentativeCapacity() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.RepresentativeCapacityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RepresentativeCapacity' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.RepresentativeCapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrincipalID() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.PrincipalIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipalID' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.PrincipalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrincipalName() As String
            Get
                Return CType(Me(Me.tableT1_Operation.PrincipalNameColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.PrincipalNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrincipalTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.PrincipalTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipalTIN' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.PrincipalTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrincipalAddressStreet() As String
            Get
                Return CType(Me(Me.tableT1_Operation.PrincipalAddressStreetColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.PrincipalAddressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrincipalPostalCode() As String
            Get
                Return CType(Me(Me.tableT1_Operation.PrincipalPostalCodeColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.PrincipalPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrincipalCityName() As String
            Get
                Return CType(Me(Me.tableT1_Operation.PrincipalCityNameColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.PrincipalCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrincipalCountryID() As String
            Get
                Return CType(Me(Me.tableT1_Operation.PrincipalCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableT1_Operation.PrincipalCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HolderIDTIR() As String
            Get
                Try 
                    Return CType(Me(Me.tableT1_Operation.HolderIDTIRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HolderIDTIR' in table 'T1_Operation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT1_Operation.HolderIDTIRColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
