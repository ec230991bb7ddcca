' Holds one license's settings and runtime state in memory, mostly as plain properties over
' private fields. Each restriction, such as expiration date or days, executions, runtime, global
' time, instances, custom or hardware, has an enable flag paired with its limit and, for some, a
' current counter. Custom_Value is the exception: it reads and writes persisted storage through
' StorageManager under its SyncRoot lock instead of a field. Field initializers run at
' construction, so the expiration date, hardware ID and server URLs get their starting values
' then.
Imports System.Reflection

Namespace IntelliLock.Licensing
	<Obfuscation(Exclude:=True, ApplyToMembers:=True, StripAfterObfuscation:=True)> Friend Class LicenseSettings

#Region "Variables"

		''' <summary>
		''' Starts at the moment the instance is created, so an enabled date check with no explicit
		''' ExpirationDate compares against construction time.
		''' </summary>
		Private expiration_date As Date = Date.Now
		Private date_lock As Boolean
		Private days_lock As Boolean
		''' <summary>
		''' Limit for day-based expiration; days_time_current holds the matching progress counter,
		''' and nothing here compares the two.
		''' </summary>
		Private days_time As Integer
		Private days_time_current As Integer

		Private uses As Integer
		''' <summary>
		''' Declared among the execution fields but only exposed through HardwareToleranceLevel.
		''' </summary>
		Private tolerancelevel As Integer
		''' <summary>
		''' Progress counter paired with the uses limit; this class only stores it and never
		''' increments it.
		''' </summary>
		Private uses_current As Integer
		Private uses_lock As Boolean

		Private runtime_lock As Boolean
		Private runtime_time As Integer

		Private globaltime_lock As Boolean
		Private globaltime_time As Integer
		''' <summary>
		''' Current value for the global time limit, kept separate from the limit in
		''' globaltime_time.
		''' </summary>
		Private globaltime_time_current As Integer

		Private instances_count As Integer
		Private instances_lock As Boolean

		Private custom_lock As Boolean

		Private hardware_lock As Boolean

		''' <summary>
		''' Read once per instance from StorageManager.Reg.ActivationGUID; later changes to that
		''' source are not seen unless HardwareID is assigned.
		''' </summary>
		Private hid As String = StorageManager.Reg.ActivationGUID
		''' <summary>
		''' A fresh empty SortedList per instance, ordered by key; the LicenseInformation setter
		''' replaces the reference rather than copying entries.
		''' </summary>
		Private key_n_value As New SortedList

		Private status As LicenseStatus
		Private statusa As LicenseStatus
		Private statuse As LicenseStatus
		Private location As LicenseLocation

		Private uselicenseserver As Boolean
		''' <summary>
		''' Both server fields start from the same lookup key, so they hold identical text until one
		''' is assigned separately.
		''' </summary>
		Private license_server As String = ResourceStringLookup.GetString(43474)
		Private floating_license As Boolean
		Private floatinglicenseurl As String = ResourceStringLookup.GetString(43474)

		' HARDWARE LOCK
		Private mainboard, hdd, cpu, mac, os, bios, locks As Boolean

#End Region

		Friend Sub New()
		End Sub

		''' <summary>
		''' Delegates to FloatingLicense, so both properties read and write the same
		''' floating_license field.
		''' </summary>
		Public Property FloatingLicense_Enabled As Boolean
			Get
				Return Me.FloatingLicense
			End Get
			Set(ByVal value As Boolean)
				Me.FloatingLicense = value
			End Set
		End Property
		Public Property FloatingLicenseServiceURL As String
			Get
				Return floatinglicenseurl
			End Get
			Set(ByVal value As String)
				floatinglicenseurl = value
			End Set
		End Property

		Public Property LicenseStatus As LicenseStatus
			Get
				Return status
			End Get
			Set(ByVal value As LicenseStatus)
				status = value
			End Set
		End Property
		Public Property LicenseStatus_ExternalAssembly As LicenseStatus
			Get
				Return statusa
			End Get
			Set(ByVal value As LicenseStatus)
				statusa = value
			End Set
		End Property
		Public Property LicenseStatus_HDD As LicenseStatus
			Get
				Return statuse
			End Get
			Set(ByVal value As LicenseStatus)
				statuse = value
			End Set
		End Property

		Public Property LicenseLocation As LicenseLocation
			Get
				Return location
			End Get
			Set(ByVal value As LicenseLocation)
				location = value
			End Set
		End Property
		Public Property RequireLicenseServerValidation As Boolean
			Get
				Return uselicenseserver
			End Get
			Set(ByVal value As Boolean)
				uselicenseserver = value
			End Set
		End Property
		Public Property FloatingLicense As Boolean
			Get
				Return floating_license
			End Get
			Set(ByVal value As Boolean)
				floating_license = value
			End Set
		End Property
		Public Property LicenseServer As String
			Get
				Return license_server
			End Get
			Set(ByVal value As String)
				license_server = value
			End Set
		End Property

		Public Property ExpirationDate As Date
			Get
				Return expiration_date
			End Get
			Set(ByVal value As Date)
				expiration_date = value
			End Set
		End Property
		Public Property ExpirationDate_Enabled As Boolean
			Get
				Return date_lock
			End Get
			Set(ByVal value As Boolean)
				date_lock = value
			End Set
		End Property

		Public Property ExpirationDays_Enabled As Boolean
			Get
				Return days_lock
			End Get
			Set(ByVal value As Boolean)
				days_lock = value
			End Set
		End Property
		Public Property ExpirationDays As Integer
			Get
				Return days_time
			End Get
			Set(ByVal value As Integer)
				days_time = value
			End Set
		End Property
		Public Property ExpirationDays_Current As Integer
			Get
				Return days_time_current
			End Get
			Set(ByVal value As Integer)
				days_time_current = value
			End Set
		End Property

		Public Property Executions As Integer
			Get
				Return uses
			End Get
			Set(ByVal value As Integer)
				uses = value
			End Set
		End Property
		Public Property Executions_Current As Integer
			Get
				Return uses_current
			End Get
			Set(ByVal value As Integer)
				uses_current = value
			End Set
		End Property
		Public Property Executions_Enabled As Boolean
			Get
				Return uses_lock
			End Get
			Set(ByVal value As Boolean)
				uses_lock = value
			End Set
		End Property

		Public Property Runtime_Enabled As Boolean
			Get
				Return runtime_lock
			End Get
			Set(ByVal value As Boolean)
				runtime_lock = value
			End Set
		End Property
		Public Property Runtime As Integer
			Get
				Return runtime_time
			End Get
			Set(ByVal value As Integer)
				runtime_time = value
			End Set
		End Property

		Public Property GlobalTime_Enabled As Boolean
			Get
				Return globaltime_lock
			End Get
			Set(ByVal value As Boolean)
				globaltime_lock = value
			End Set
		End Property
		Public Property GlobalTime As Integer
			Get
				Return globaltime_time
			End Get
			Set(ByVal value As Integer)
				globaltime_time = value
			End Set
		End Property
		Public Property GlobalTime_Current As Integer
			Get
				Return globaltime_time_current
			End Get
			Set(ByVal value As Integer)
				globaltime_time_current = value
			End Set
		End Property

		Public Property Instances As Integer
			Get
				Return instances_count
			End Get
			Set(ByVal value As Integer)
				instances_count = value
			End Set
		End Property
		Public Property Instances_Enabled As Boolean
			Get
				Return instances_lock
			End Get
			Set(ByVal value As Boolean)
				instances_lock = value
			End Set
		End Property

		Public Property Custom_Enabled As Boolean
			Get
				Return custom_lock
			End Get
			Set(ByVal value As Boolean)
				custom_lock = value
			End Set
		End Property
		Public Property Custom_Value As String
			Get
				Try
					' Holding SyncRoot keeps the three loads below consistent with any concurrent
					' save that takes the same lock.
					SyncLock StorageManager.SyncRoot
						StorageManager.EnsureInitialized(True)
						Dim storage As LockedStorage = Nothing
						' The same local is passed to the machine, type-specific and user loads in
						' that order; if it is still Nothing after all three, a new LockedStorage
						' supplies the value.
						StorageManager.LoadMachine(storage, Nothing, True)
						StorageManager.LoadForType(storage, Me.GetType(), Nothing)
						StorageManager.LoadUser(storage, Nothing, True)
						If storage Is Nothing Then storage = New LockedStorage()
						Return storage.Custom
					End SyncLock
				Catch
				End Try
				' Reached only when an exception was swallowed, so callers cannot tell a read
				' failure from an empty custom value.
				Return ""
			End Get
			Set(ByVal value As String)
				' Writes happen only when ResourceStringLookup.Check(424) passes; otherwise the
				' assignment is silently dropped.
				If ResourceStringLookup.Check(424) Then
					Try
						SyncLock StorageManager.SyncRoot
							StorageManager.EnsureInitialized(True)
							Dim storage As LockedStorage = Nothing
							StorageManager.LoadMachine(storage, Nothing, True)
							StorageManager.LoadForType(storage, Me.GetType(), Nothing)
							' Storage is reloaded before changing Custom so the save writes back
							' the other loaded fields along with the new value, a
							' read-modify-write done entirely under the lock.
							StorageManager.LoadUser(storage, Nothing, True)
							If storage Is Nothing Then storage = New LockedStorage()
							storage.Custom = value
							' Saved against this class's type, matching the LoadForType call used
							' in the getter. Any exception here is swallowed, so a failed save
							' leaves no trace for the caller.
							StorageManager.Save(storage, Me.GetType(), True, Nothing)
						End SyncLock
					Catch
					End Try
				End If
			End Set
		End Property

		''' <summary>
		''' Master switch for hardware locking, stored independently of the per-component flags
		''' below; nothing here ties them together.
		''' </summary>
		Public Property HardwareLock_Enabled As Boolean
			Get
				Return hardware_lock
			End Get
			Set(ByVal value As Boolean)
				hardware_lock = value
			End Set
		End Property
		''' <summary>
		''' Setting this overrides the activation value captured at construction for this instance
		''' only.
		''' </summary>
		Public Property HardwareID As String
			Get
				Return hid
			End Get
			Set(ByVal value As String)
				hid = value
			End Set
		End Property
		''' <summary>
		''' Returns the live list, so callers that add entries change this instance's data directly.
		''' </summary>
		Public Property LicenseInformation As SortedList
			Get
				Return key_n_value
			End Get
			Set(ByVal value As SortedList)
				key_n_value = value
			End Set
		End Property
		Public Property HardwareLock_Mainboard As Boolean
			Get
				Return mainboard
			End Get
			Set(ByVal value As Boolean)
				mainboard = value
			End Set
		End Property
		Public Property HardwareLock_HDD As Boolean
			Get
				Return hdd
			End Get
			Set(ByVal value As Boolean)
				hdd = value
			End Set
		End Property
		Public Property HardwareLock_CPU As Boolean
			Get
				Return cpu
			End Get
			Set(ByVal value As Boolean)
				cpu = value
			End Set
		End Property
		Public Property HardwareLock_MAC As Boolean
			Get
				Return mac
			End Get
			Set(ByVal value As Boolean)
				mac = value
			End Set
		End Property
		Public Property HardwareLock_OS As Boolean
			Get
				Return os
			End Get
			Set(ByVal value As Boolean)
				os = value
			End Set
		End Property
		Public Property HardwareLock_BIOS As Boolean
			Get
				Return bios
			End Get
			Set(ByVal value As Boolean)
				bios = value
			End Set
		End Property
		''' <summary>
		''' Backed by locks, which is declared among the hardware component flags but has no
		''' hardware meaning in this class.
		''' </summary>
		Public Property TrialRestricted As Boolean
			Get
				Return locks
			End Get
			Set(ByVal value As Boolean)
				locks = value
			End Set
		End Property
		''' <summary>
		''' Backed by tolerancelevel; this class stores the value without any range check.
		''' </summary>
		Public Property HardwareToleranceLevel As Integer
			Get
				Return tolerancelevel
			End Get
			Set(ByVal value As Integer)
				tolerancelevel = value
			End Set
		End Property


	End Class
End Namespace
