/* Stand-in for SPLINE.dll, the native spline routine that 005's ChartBuilder calls as cspline;
   the real library cannot be had. It fits a natural cubic spline through the n points (x, y),
   x ascending, and writes nNew equally spaced abscissae from x[0] to x[n-1] into xNew with the
   spline's values at them into yNew (ChartBuilder reads both back). */
#include <stdlib.h>

void cspline(double *x, double *y, double *xNew, double *yNew, int *n, int *nNew)
{
    int N = *n, M = *nNew;
    if (N < 2 || M < 1) return;
    double *m = calloc(N, sizeof(double)), *c = calloc(N, sizeof(double)), *d = calloc(N, sizeof(double));
    /* Second derivatives m[i]: tridiagonal system with m[0] = m[N-1] = 0 (natural ends). */
    for (int i = 1; i < N - 1; i++) {
        double h0 = x[i] - x[i - 1], h1 = x[i + 1] - x[i];
        double a = h0, b = 2.0 * (h0 + h1), r = 6.0 * ((y[i + 1] - y[i]) / h1 - (y[i] - y[i - 1]) / h0);
        double den = b - a * c[i - 1];
        c[i] = h1 / den;
        d[i] = (r - a * d[i - 1]) / den;
    }
    for (int i = N - 2; i >= 1; i--) m[i] = d[i] - c[i] * m[i + 1];
    for (int k = 0; k < M; k++) {
        double t = M > 1 ? x[0] + (x[N - 1] - x[0]) * k / (M - 1) : x[0];
        int i = 0;
        while (i < N - 2 && t > x[i + 1]) i++;
        double h = x[i + 1] - x[i], A = (x[i + 1] - t) / h, B = (t - x[i]) / h;
        xNew[k] = t;
        yNew[k] = A * y[i] + B * y[i + 1] + ((A * A * A - A) * m[i] + (B * B * B - B) * m[i + 1]) * h * h / 6.0;
    }
    free(m); free(c); free(d);
}
