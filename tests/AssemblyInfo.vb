<Assembly: NUnit.Framework.Apartment(Threading.ApartmentState.STA)>
