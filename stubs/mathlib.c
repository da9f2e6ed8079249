/* Stand-in for the native numerical library that src/MathLib.vb declares ("mathlib").
   Built by gcc into stubs/libmathlib.so; see README.md. */
#include <math.h>
#include <stdlib.h>

/* Selects the generator by name, without reseeding it; this stand-in has one, "Default". */
void RanSetRan(const char *name)
{
    (void)name;
}

/* Next uniform number in [0,1) of the selected generator. */
double DRanU(void)
{
    return drand48();
}

/* log |Gamma(x)| */
double DLogGamma(double x)
{
    return lgamma(x);
}
