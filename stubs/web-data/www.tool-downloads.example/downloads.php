IxveRen downloads
Newest version: 2.0.0.0
Change log: 2.0.0.0 builds for .NET Framework 4.8.
