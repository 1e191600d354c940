<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("AmadeusPrices.Tests")>
