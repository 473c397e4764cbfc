' Every test runs on one STA thread, where the forms' default instances live.
<Assembly: Apartment(Threading.ApartmentState.STA)>
<Assembly: NonParallelizable>
