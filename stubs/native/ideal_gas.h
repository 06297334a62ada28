/* The ideal-gas mixture model of the gas-property stand-ins, and the single-property entries
   (p, T, value, XI) that ISO20765_2_rev5a.dll (iso20765.c) and MAIN_ENTRY.dll (main_entry.c)
   both export with the same meaning: p MPa, T K, XI the 21 components of gas.h in any scale,
   normalised by its sum, each component with a constant cp. Density kg/m3, enthalpy kJ/kg with
   h = 0 at 298.15 K. Included by one source of each library. */
#ifndef IDEAL_GAS_H
#define IDEAL_GAS_H
#include <math.h>
#include "gas.h"

#define T0 298.15
#define P0 0.101325

typedef struct { double x[NCOMP], r, cp; int ok; } mix;

/* r and cp in kJ/(kg K). ok is 0 when the composition sums to 0. */
static mix mixture(const double *xi)
{
    mix m;
    m.ok = gas_fractions(xi, m.x) != 0.0;
    m.r = m.ok ? RGAS / gas_molar_mass(m.x) : 0.0;
    m.cp = gas_cp_r(m.x) * m.r;
    return m;
}

static double enthalpy(const mix *m, double t) { return m->cp * (t - T0); }

static double gamma_(const mix *m) { return m->cp / (m->cp - m->r); }

void dotpx(double *p, double *t, double *dens, double *XI)
{
    mix m = mixture(XI);
    *dens = *p * 1000.0 / (m.r * *t);
}

void zotpx(double *p, double *t, double *compr, double *XI)
{
    mix m = mixture(XI);
    double rho = *p * 1000.0 / (m.r * *t);
    *compr = *p * 1000.0 / (rho * m.r * *t);
}

void hotpx(double *p, double *t, double *entha, double *XI)
{
    mix m = mixture(XI);
    *entha = enthalpy(&m, *t);
}

/* Isentropic volume exponent -(v/p)(dp/dv)s. */
void capvotpx(double *p, double *t, double *isencoefv, double *XI)
{
    mix m = mixture(XI);
    *isencoefv = gamma_(&m);
}

/* Isentropic temperature exponent 1/(1 - (p/T)(dT/dp)s), with (p/T)(dT/dp)s = R/cp. */
void captotpx(double *p, double *t, double *isencoeft, double *XI)
{
    mix m = mixture(XI);
    *isencoeft = 1.0 / (1.0 - m.r / m.cp);
}
#endif
