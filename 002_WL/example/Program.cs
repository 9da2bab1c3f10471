// Does the host's part: binds a procedure that prints what it receives to each wrapper,
// takes its delegate and invokes it. Usage: dotnet run --project 002_WL/example -- [sender]
using System;
using WL;

string sender = args.Length > 0 ? args[0] : "PIC";
Action<object[]> print = values => Console.WriteLine(string.Join(" | ", values));

var erreur = new CWLDelegate_void_Trans_ErreurTransHandler_object_VELRELIA_ErreurTransEventArgs { Procedure = print };
((VELRELIA.Trans.ErreurTransHandler)erreur.GetDelegate())(sender, new VELRELIA.ErreurTransEventArgs());

var trans = new CWLDelegate_void_Trans_TransHandler_object_VELRELIA_DriverPIC_TransEventArgs { Procedure = print };
((VELRELIA.Trans.TransHandler)trans.GetDelegate())(sender, new VELRELIA.DriverPIC.TransEventArgs());
