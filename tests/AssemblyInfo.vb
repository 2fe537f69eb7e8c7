' WinForms wants a single-threaded apartment.
<Assembly: NUnit.Framework.Apartment(Threading.ApartmentState.STA)>
