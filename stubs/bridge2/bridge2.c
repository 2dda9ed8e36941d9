/*
 * bridge2 stand-in: our own replacement for the program's native numerical library
 * bridge2.dll, which cannot be had. Built by gcc into libbridge2.so beside ScEvaM2.exe, where
 * Mono finds it for the "bridge2.dll" that Form1.vb declares. Written from the callers and from
 * shared/bridge2.md: every function computes its answer from its arguments and returns 0.
 *
 * Processing times are Gaussian mixtures (Comp lists). The normal approximation is the mixture
 * engine with one component per processing time; the mixture approximation reduces every sum
 * and maximum to at most K components; the simulation samples every processing time.
 */
#include <math.h>
#include <stdlib.h>
#include <string.h>

#define TINY 1e-12
#define GRID 20000

/* ---------------------------------------------------------------- normal helpers */
static double pdf(double z) { return exp(-0.5 * z * z) / sqrt(2.0 * M_PI); }
static double cdf(double z) { return 0.5 * erfc(-z / sqrt(2.0)); }

/* Clark: max of two independent normals, replaced by the normal of the same mean and
   variance. */
static void clark(double m1, double v1, double m2, double v2, double *m, double *v)
{
    double t = sqrt(v1 + v2);
    if (t < TINY) {
        *m = m1 > m2 ? m1 : m2;
        *v = m1 > m2 ? v1 : v2;
        return;
    }
    double a = (m1 - m2) / t, e1, e2;
    e1 = m1 * cdf(a) + m2 * cdf(-a) + t * pdf(a);
    e2 = (m1 * m1 + v1) * cdf(a) + (m2 * m2 + v2) * cdf(-a) + (m1 + m2) * t * pdf(a);
    *m = e1;
    *v = e2 - e1 * e1 > 0 ? e2 - e1 * e1 : 0;
}

/* ---------------------------------------------------------------- Gaussian mixtures */
typedef struct { double m, v, p; } Comp;
typedef struct { int n; Comp *c; } Mix; /* n = 0: no value yet (no predecessor) */

static Mix mix_new(int n)
{
    Mix x;
    x.n = n;
    x.c = calloc(n > 0 ? n : 1, sizeof(Comp));
    return x;
}
static Mix mix_none(void) { return mix_new(0); }
static Mix mix_copy(Mix a)
{
    Mix x = mix_new(a.n);
    memcpy(x.c, a.c, a.n * sizeof(Comp));
    return x;
}
static void mix_set(Mix *to, Mix from) /* frees what *to held */
{
    free(to->c);
    *to = from;
}
/* g components of row r of (rows, g) arrays */
static Mix mix_row(const double *Mu, const double *S2, const double *P, int r, int g)
{
    Mix x = mix_new(g);
    for (int c = 0; c < g; c++) {
        x.c[c].m = Mu[r * g + c];
        x.c[c].v = S2[r * g + c];
        x.c[c].p = P[r * g + c];
    }
    return x;
}
static int by_mean(const void *a, const void *b)
{
    double d = ((const Comp *)a)->m - ((const Comp *)b)->m;
    return d < 0 ? -1 : d > 0;
}
/* merge the two components with the closest means until at most K are left */
static void mix_reduce(Mix *x, int K)
{
    if (K < 1) K = 1;
    qsort(x->c, x->n, sizeof(Comp), by_mean);
    while (x->n > K) {
        int b = 0;
        for (int i = 1; i < x->n - 1; i++)
            if (x->c[i + 1].m - x->c[i].m < x->c[b + 1].m - x->c[b].m) b = i;
        Comp *u = &x->c[b], *w = &x->c[b + 1];
        double p = u->p + w->p, m, s;
        if (p > 0) {
            m = (u->p * u->m + w->p * w->m) / p;
            s = (u->p * (u->v + u->m * u->m) + w->p * (w->v + w->m * w->m)) / p - m * m;
        } else {
            m = (u->m + w->m) / 2;
            s = (u->v + w->v) / 2;
        }
        u->m = m;
        u->v = s > 0 ? s : 0;
        u->p = p;
        memmove(w, w + 1, (x->n - b - 2) * sizeof(Comp));
        x->n--;
    }
}
static Mix mix_sum(Mix a, Mix b, int K)
{
    if (a.n == 0) return mix_copy(b);
    if (b.n == 0) return mix_copy(a);
    Mix x = mix_new(a.n * b.n);
    for (int i = 0; i < a.n; i++)
        for (int j = 0; j < b.n; j++) {
            Comp *c = &x.c[i * b.n + j];
            c->m = a.c[i].m + b.c[j].m;
            c->v = a.c[i].v + b.c[j].v;
            c->p = a.c[i].p * b.c[j].p;
        }
    mix_reduce(&x, K);
    return x;
}
static Mix mix_max(Mix a, Mix b, int K)
{
    if (a.n == 0) return mix_copy(b);
    if (b.n == 0) return mix_copy(a);
    Mix x = mix_new(a.n * b.n);
    for (int i = 0; i < a.n; i++)
        for (int j = 0; j < b.n; j++) {
            Comp *c = &x.c[i * b.n + j];
            clark(a.c[i].m, a.c[i].v, b.c[j].m, b.c[j].v, &c->m, &c->v);
            c->p = a.c[i].p * b.c[j].p;
        }
    mix_reduce(&x, K);
    return x;
}
static void mix_moments(Mix x, double *E, double *V)
{
    double e = 0, e2 = 0;
    for (int i = 0; i < x.n; i++) {
        e += x.c[i].p * x.c[i].m;
        e2 += x.c[i].p * (x.c[i].v + x.c[i].m * x.c[i].m);
    }
    *E = e;
    *V = e2 - e * e > 0 ? e2 - e * e : 0;
}
/* P = 1 for one component per processing time, as the normal approximation uses */
static double *ones(int n)
{
    double *p = malloc((n > 0 ? n : 1) * sizeof(double));
    for (int i = 0; i < n; i++) p[i] = 1;
    return p;
}

/* ---------------------------------------------------------------- fitting */
static double dist_pdf(int d, double a, double b, double x)
{
    switch (d) {
    case 1: return pdf((x - a) / b) / b;
    case 2: return x > 0 ? pdf((log(x) - a) / b) / (b * x) : 0;
    case 3: return x >= a && x <= b ? 1 / (b - a) : 0;
    case 4: return x >= 0 ? exp(-x / a) / a : 0;
    case 5: return x >= 0 ? x / (a * a) * exp(-x * x / (2 * a * a)) : 0;
    case 6: return x > 0 ? b / a * pow(x / a, b - 1) * exp(-pow(x / a, b)) : 0;
    case 7: return x > 0 && x < 1 ? exp((a - 1) * log(x) + (b - 1) * log(1 - x) + lgamma(a + b) - lgamma(a) - lgamma(b)) : 0;
    case 8: return x > 0 ? exp((a - 1) * log(x) - x / b - lgamma(a) - a * log(b)) : 0;
    }
    return 0;
}
/* exact mean and variance; the support's lower and upper end in lo, hi */
static void dist_moments(int d, double a, double b, double *m, double *v, double *lo, double *hi)
{
    double g1, g2;
    *lo = -INFINITY;
    *hi = INFINITY;
    switch (d) {
    case 1: *m = a; *v = b * b; break;
    case 2: *m = exp(a + b * b / 2); *v = (exp(b * b) - 1) * exp(2 * a + b * b); *lo = 0; break;
    case 3: *m = (a + b) / 2; *v = (b - a) * (b - a) / 12; *lo = a; *hi = b; break;
    case 4: *m = a; *v = a * a; *lo = 0; break;
    case 5: *m = a * sqrt(M_PI / 2); *v = (4 - M_PI) / 2 * a * a; *lo = 0; break;
    case 6:
        g1 = tgamma(1 + 1 / b);
        g2 = tgamma(1 + 2 / b);
        *m = a * g1; *v = a * a * (g2 - g1 * g1); *lo = 0; break;
    case 7: *m = a / (a + b); *v = a * b / ((a + b) * (a + b) * (a + b + 1)); *lo = 0; *hi = 1; break;
    case 8: *m = a * b; *v = a * b * b; *lo = 0; break;
    default: *m = 0; *v = 0;
    }
}
/* Cut atoms (x ascending, mass w, inner variance s) into g slices of equal probability. */
static void slice(const double *x, const double *w, const double *s, int n, int g,
                  double *Mu, double *Sigma2, double *P)
{
    double total = 0;
    for (int i = 0; i < n; i++) total += w[i];
    int k = 0;
    double s0 = 0, s1 = 0, s2 = 0, room = total / g;
    for (int i = 0; i < n; i++) {
        double left = w[i];
        while (left > 0) {
            double take = (k == g - 1 || left < room) ? left : room;
            s0 += take;
            s1 += take * x[i];
            s2 += take * (x[i] * x[i] + s[i]);
            left -= take;
            room -= take;
            if (room <= 1e-15 * total && k < g - 1) {
                Mu[k] = s0 > 0 ? s1 / s0 : x[i];
                Sigma2[k] = s0 > 0 ? fmax(s2 / s0 - Mu[k] * Mu[k], 0) : 0;
                P[k] = s0 / total;
                k++;
                s0 = s1 = s2 = 0;
                room = total / g;
            }
        }
    }
    for (; k < g; k++) {
        Mu[k] = s0 > 0 ? s1 / s0 : x[n - 1];
        Sigma2[k] = s0 > 0 ? fmax(s2 / s0 - Mu[k] * Mu[k], 0) : 0;
        P[k] = s0 / total;
        s0 = s1 = s2 = 0;
    }
}

int call_getMixture2(double *Mu, double *Sigma2, double *P, int dist, double Arg1, double p5, int g)
{
    double m, v, lo, hi;
    dist_moments(dist, Arg1, p5, &m, &v, &lo, &hi);
    if (g <= 1 || v <= 0) {
        for (int k = 0; k < (g > 1 ? g : 1); k++) {
            Mu[k] = m;
            Sigma2[k] = g > 1 ? 0 : v;
            P[k] = g > 1 ? 1.0 / g : 1;
        }
        return 0;
    }
    /* a fine grid of the density, sliced, then moved and scaled to the exact mean and
       variance */
    double sd = sqrt(v);
    lo = fmax(lo, m - 12 * sd);
    hi = fmin(hi, m + 12 * sd);
    double h = (hi - lo) / GRID;
    double *x = malloc(GRID * sizeof(double)), *w = malloc(GRID * sizeof(double)),
           *s = malloc(GRID * sizeof(double));
    for (int i = 0; i < GRID; i++) {
        x[i] = lo + (i + 0.5) * h;
        w[i] = dist_pdf(dist, Arg1, p5, x[i]) * h;
        s[i] = h * h / 12;
    }
    slice(x, w, s, GRID, g, Mu, Sigma2, P);
    free(x); free(w); free(s);
    Mix fit = { g, malloc(g * sizeof(Comp)) };
    for (int k = 0; k < g; k++) fit.c[k] = (Comp){ Mu[k], Sigma2[k], P[k] };
    double fm, fv;
    mix_moments(fit, &fm, &fv);
    free(fit.c);
    double c = fv > 0 ? sqrt(v / fv) : 1;
    for (int k = 0; k < g; k++) {
        Mu[k] = m + (Mu[k] - fm) * c;
        Sigma2[k] *= c * c;
    }
    return 0;
}

int call_getMixtureEmpirical(double *Mu, double *Sigma2, double *P, int g, int len, double *vals, double *probs)
{
    double *w = malloc(len * sizeof(double)), *s = calloc(len, sizeof(double));
    for (int i = 0; i < len; i++) w[i] = probs[i] - (i > 0 ? probs[i - 1] : 0);
    slice(vals, w, s, len, g > 0 ? g : 1, Mu, Sigma2, P);
    free(w); free(s);
    return 0;
}

/* ---------------------------------------------------------------- single machine */
/* E[f(X)] and E[f(X)^2] for X ~ N(m, v): tardiness max(X - d, 0), or the indicator X > d */
static double f_mean(int ind, double m, double v, double d)
{
    double s = sqrt(v), a = m - d;
    if (s < TINY) return ind ? (a > 0) : (a > 0 ? a : 0);
    return ind ? cdf(a / s) : a * cdf(a / s) + s * pdf(a / s);
}
static double f_sq(int ind, double m, double v, double d)
{
    double s = sqrt(v), a = m - d;
    if (ind) return f_mean(1, m, v, d);
    if (s < TINY) return a > 0 ? a * a : 0;
    return (a * a + v) * cdf(a / s) + a * s * pdf(a / s);
}
/* E[f_j(X) f_k(X + D)], X ~ N(m1, v1) with due date dj, D ~ N(m2, v2) independent, due dk:
   a numerical integral over X with the inner expectation in closed form */
static double f_cross(int ind, double m1, double v1, double dj, double m2, double v2, double dk)
{
    double s1 = sqrt(v1);
    if (s1 < TINY) {
        double a = m1 - dj;
        return a > 0 ? (ind ? 1 : a) * f_mean(ind, m1 + m2, v2, dk) : 0;
    }
    double lo = fmax(dj, m1 - 10 * s1), hi = m1 + 10 * s1, sum = 0;
    if (lo >= hi) return 0;
    const int N = 200; /* Simpson, N even */
    double h = (hi - lo) / N;
    for (int i = 0; i <= N; i++) {
        double x = lo + i * h;
        double y = pdf((x - m1) / s1) / s1 * (ind ? 1 : x - dj) * f_mean(ind, x + m2, v2, dk);
        sum += (i == 0 || i == N ? 1 : i % 2 ? 4 : 2) * y;
    }
    return sum * h / 3;
}
/* Total (weighted) tardiness or number of tardy jobs of processing-time mixtures, reduced to g
   components after every sum. */
static void sm_tardy(int ind, double *E, double *V, int n, const int *seq, const double *weight,
                     const double *due, const double *Mu, const double *Sigma2, const double *P, int g)
{
    Mix *C = malloc(n * sizeof(Mix)), acc = mix_none();
    double e = 0, e2 = 0;
    for (int k = 0; k < n; k++) {
        Mix x = mix_row(Mu, Sigma2, P, seq[k] - 1, g);
        mix_set(&acc, mix_sum(acc, x, g));
        free(x.c);
        C[k] = mix_copy(acc);
    }
    for (int k = 0; k < n; k++) {
        int jk = seq[k] - 1;
        double wk = weight ? weight[jk] : 1, f1 = 0, f2 = 0;
        for (int c = 0; c < C[k].n; c++) {
            f1 += C[k].c[c].p * f_mean(ind, C[k].c[c].m, C[k].c[c].v, due[jk]);
            f2 += C[k].c[c].p * f_sq(ind, C[k].c[c].m, C[k].c[c].v, due[jk]);
        }
        e += wk * f1;
        e2 += wk * wk * f2;
    }
    for (int j = 0; j < n; j++) {
        int jj = seq[j] - 1;
        Mix S = mix_none();
        for (int k = j + 1; k < n; k++) {
            int jk = seq[k] - 1;
            Mix x = mix_row(Mu, Sigma2, P, jk, g);
            mix_set(&S, mix_sum(S, x, g));
            free(x.c);
            double cross = 0;
            for (int a = 0; a < C[j].n; a++)
                for (int b = 0; b < S.n; b++)
                    cross += C[j].c[a].p * S.c[b].p *
                             f_cross(ind, C[j].c[a].m, C[j].c[a].v, due[jj], S.c[b].m, S.c[b].v, due[jk]);
            e2 += 2 * (weight ? weight[jj] * weight[jk] : 1) * cross;
        }
        free(S.c);
    }
    for (int k = 0; k < n; k++) free(C[k].c);
    free(C);
    free(acc.c);
    *E = e;
    *V = e2 - e * e > 0 ? e2 - e * e : 0;
}
/* MaxL by the backward recursion Z_n = p_n - d_n, Z_k = p_k + max(Z_{k+1}, -d_k) */
static void sm_maxl(double *E, double *V, int n, const int *seq, const double *due,
                    const double *Mu, const double *Sigma2, const double *P, int g)
{
    int jn = seq[n - 1] - 1;
    Mix Z = mix_row(Mu, Sigma2, P, jn, g);
    for (int c = 0; c < Z.n; c++) Z.c[c].m -= due[jn];
    for (int k = n - 2; k >= 0; k--) {
        int jk = seq[k] - 1;
        for (int c = 0; c < Z.n; c++)
            clark(Z.c[c].m, Z.c[c].v, -due[jk], 0, &Z.c[c].m, &Z.c[c].v);
        Mix x = mix_row(Mu, Sigma2, P, jk, g);
        mix_set(&Z, mix_sum(x, Z, g));
        free(x.c);
    }
    mix_moments(Z, E, V);
    free(Z.c);
}

int call_totalct(double *E, double *V, int n, int *seq, double *mu, double *sigma2)
{
    double e = 0, v = 0;
    for (int k = 0; k < n; k++) {
        e += (n - k) * mu[seq[k] - 1];
        v += (double)(n - k) * (n - k) * sigma2[seq[k] - 1];
    }
    *E = e;
    *V = v;
    return 0;
}
int call_totalwct(double *E, double *V, int n, int *seq, double *mu, double *sigma2, double *weight)
{
    double e = 0, v = 0, W = 0;
    for (int k = n - 1; k >= 0; k--) {
        int j = seq[k] - 1;
        W += weight[j];
        e += W * mu[j];
        v += W * W * sigma2[j];
    }
    *E = e;
    *V = v;
    return 0;
}
int call_meanl(double *E, double *V, int n, int *seq, double *mu, double *sigma2, double *due)
{
    double d = 0;
    call_totalct(E, V, n, seq, mu, sigma2);
    for (int k = 0; k < n; k++) d += due[k];
    *E = (*E - d) / n;
    *V /= (double)n * n;
    return 0;
}
/* sum of w_k (1 - exp(-r C_k)) from the log-Laplace transform L[i*2 + t] of job i at r (t = 0)
   and 2r (t = 1) */
static void twdct(double *E, double *V, int n, const int *seq, const double *weight, const double *L)
{
    double *A1 = malloc(n * sizeof(double)), *A2 = malloc(n * sizeof(double)), a1 = 0, a2 = 0;
    double e = 0, v = 0;
    for (int k = 0; k < n; k++) {
        a1 += L[(seq[k] - 1) * 2];
        a2 += L[(seq[k] - 1) * 2 + 1];
        A1[k] = a1;
        A2[k] = a2;
        e += weight[seq[k] - 1] * (1 - exp(a1));
    }
    for (int j = 0; j < n; j++)
        for (int k = j; k < n; k++) {
            double cov = exp(A2[j] + A1[k] - A1[j]) - exp(A1[j] + A1[k]);
            v += (j == k ? 1 : 2) * weight[seq[j] - 1] * weight[seq[k] - 1] * cov;
        }
    free(A1);
    free(A2);
    *E = e;
    *V = v;
}
int call_totalwdct_nor(double *E, double *V, int n, int *seq, double *mu, double *sigma2, double *weight, double r)
{
    double *L = malloc(2 * n * sizeof(double));
    for (int i = 0; i < n; i++)
        for (int t = 0; t < 2; t++)
            L[i * 2 + t] = -(t + 1) * r * mu[i] + (t + 1) * (t + 1) * r * r * sigma2[i] / 2;
    twdct(E, V, n, seq, weight, L);
    free(L);
    return 0;
}
int call_totalwdct_exp(double *E, double *V, int n, int *seq, double *lambda, double *weight, double r)
{
    double *L = malloc(2 * n * sizeof(double));
    for (int i = 0; i < n; i++)
        for (int t = 0; t < 2; t++) L[i * 2 + t] = log(lambda[i] / (lambda[i] + (t + 1) * r));
    twdct(E, V, n, seq, weight, L);
    free(L);
    return 0;
}
int call_totaltardiness(double *E, double *V, int n, int *seq, double *mu, double *sigma2, double *due)
{
    double *p = ones(n);
    sm_tardy(0, E, V, n, seq, NULL, due, mu, sigma2, p, 1);
    free(p);
    return 0;
}
int call_totaltardyjobs(double *E, double *V, int n, int *seq, double *mu, double *sigma2, double *due)
{
    double *p = ones(n);
    sm_tardy(1, E, V, n, seq, NULL, due, mu, sigma2, p, 1);
    free(p);
    return 0;
}
int call_totalweightedtardiness(double *E, double *V, int n, int *seq, double *mu, double *sigma2, double *weight, double *due)
{
    double *p = ones(n);
    sm_tardy(0, E, V, n, seq, weight, due, mu, sigma2, p, 1);
    free(p);
    return 0;
}
int call_totalweightedtardyjobs(double *E, double *V, int n, int *seq, double *mu, double *sigma2, double *weight, double *due)
{
    double *p = ones(n);
    sm_tardy(1, E, V, n, seq, weight, due, mu, sigma2, p, 1);
    free(p);
    return 0;
}
int call_maxl(double *E, double *V, int n, int *seq, double *mu, double *sigma2, double *due)
{
    double *p = ones(n);
    sm_maxl(E, V, n, seq, due, mu, sigma2, p, 1);
    free(p);
    return 0;
}
int call_mix_totaltardiness(double *E, double *V, int n, int *seq, double *due, double *Mu, double *Sigma2, double *P, int g)
{
    sm_tardy(0, E, V, n, seq, NULL, due, Mu, Sigma2, P, g);
    return 0;
}
int call_mix_totaltardyjobs(double *E, double *V, int n, int *seq, double *due, double *Mu, double *Sigma2, double *P, int g)
{
    sm_tardy(1, E, V, n, seq, NULL, due, Mu, Sigma2, P, g);
    return 0;
}
int call_mix_totalweightedtardiness(double *E, double *V, int n, int *seq, double *weight, double *due, double *Mu, double *Sigma2, double *P, int g)
{
    sm_tardy(0, E, V, n, seq, weight, due, Mu, Sigma2, P, g);
    return 0;
}
int call_mix_totalweightedtardyjobs(double *E, double *V, int n, int *seq, double *weight, double *due, double *Mu, double *Sigma2, double *P, int g)
{
    sm_tardy(1, E, V, n, seq, weight, due, Mu, Sigma2, P, g);
    return 0;
}
int call_mix_maxl(double *E, double *V, int n, int *seq, double *due, double *Mu, double *Sigma2, double *P, int g)
{
    sm_maxl(E, V, n, seq, due, Mu, Sigma2, P, g);
    return 0;
}

/* ---------------------------------------------------------------- shops */
/* operation of machine j and job i: row j*n + i */
static void pm_makespan(double *E, double *V, int n, int m, const int *seq,
                        const double *Mu, const double *Sigma2, const double *P, int g)
{
    Mix cmax = mix_none();
    for (int i = 0; i < m; i++) {
        Mix acc = mix_none();
        for (int s = 0; s < n; s++) {
            if (seq[i * n + s] == 0) continue;
            Mix x = mix_row(Mu, Sigma2, P, seq[i * n + s] - 1, g);
            mix_set(&acc, mix_sum(acc, x, g));
            free(x.c);
        }
        mix_set(&cmax, mix_max(cmax, acc, g));
        free(acc.c);
    }
    if (cmax.n == 0) mix_set(&cmax, mix_new(1)), cmax.c[0].p = 1;
    mix_moments(cmax, E, V);
    free(cmax.c);
}
static void fs_makespan(double *E, double *V, int n, int m, const int *seq,
                        const double *Mu, const double *Sigma2, const double *P, int g, int K)
{
    Mix *R = malloc(n * sizeof(Mix)); /* completion of each position on the previous machine */
    for (int k = 0; k < n; k++) R[k] = mix_none();
    for (int j = 0; j < m; j++) {
        Mix c = mix_none();
        for (int k = 0; k < n; k++) {
            Mix start = mix_max(R[k], c, K);
            Mix x = mix_row(Mu, Sigma2, P, j * n + seq[k] - 1, g);
            mix_set(&c, mix_sum(start, x, K));
            free(start.c);
            free(x.c);
            mix_set(&R[k], mix_copy(c));
        }
        free(c.c);
    }
    mix_moments(R[n - 1], E, V);
    for (int k = 0; k < n; k++) free(R[k].c);
    free(R);
}
/* The order in which the job shop's operations can run: op[2q] machine, op[2q+1] job. Returns
   the number of operations, or -1 when the routings and sequences make a cycle. */
static int js_order(int n, int m, const int *jseq, const int *mseq, int *op)
{
    int *step = calloc(n, sizeof(int)), *pos = calloc(m, sizeof(int)), q = 0, moved = 1;
    while (moved) {
        moved = 0;
        for (int j = 0; j < m; j++) {
            if (pos[j] >= n || mseq[j * n + pos[j]] == 0) continue;
            int i = mseq[j * n + pos[j]] - 1;
            if (step[i] < m && jseq[i * m + step[i]] == j + 1) {
                op[2 * q] = j;
                op[2 * q + 1] = i;
                q++;
                step[i]++;
                pos[j]++;
                moved = 1;
            }
        }
    }
    for (int j = 0; j < m; j++)
        if (pos[j] < n && mseq[j * n + pos[j]] != 0) q = -1;
    for (int i = 0; i < n; i++)
        if (step[i] < m && jseq[i * m + step[i]] != 0) q = -1;
    free(step);
    free(pos);
    return q;
}
static void js_makespan(double *E, double *V, int n, int m, const int *jseq, const int *mseq,
                        const double *Mu, const double *Sigma2, const double *P, int g, int K)
{
    int *op = malloc(2 * n * m * sizeof(int)), q = js_order(n, m, jseq, mseq, op);
    if (q < 0) {
        *E = *V = -1;
        free(op);
        return;
    }
    Mix *job = malloc(n * sizeof(Mix)), *mach = malloc(m * sizeof(Mix)), cmax = mix_none();
    for (int i = 0; i < n; i++) job[i] = mix_none();
    for (int j = 0; j < m; j++) mach[j] = mix_none();
    for (int k = 0; k < q; k++) {
        int j = op[2 * k], i = op[2 * k + 1];
        Mix start = mix_max(job[i], mach[j], K);
        Mix x = mix_row(Mu, Sigma2, P, j * n + i, g);
        mix_set(&job[i], mix_sum(start, x, K));
        mix_set(&mach[j], mix_copy(job[i]));
        free(start.c);
        free(x.c);
    }
    for (int i = 0; i < n; i++) {
        mix_set(&cmax, mix_max(cmax, job[i], K));
        free(job[i].c);
    }
    for (int j = 0; j < m; j++) free(mach[j].c);
    if (cmax.n == 0) mix_set(&cmax, mix_new(1)), cmax.c[0].p = 1;
    mix_moments(cmax, E, V);
    free(cmax.c);
    free(job);
    free(mach);
    free(op);
}

int call_pm_makespan(double *E, double *V, int n, int m, int *seq, double *mu, double *sigma2)
{
    double *p = ones(n);
    pm_makespan(E, V, n, m, seq, mu, sigma2, p, 1);
    free(p);
    return 0;
}
int call_pm_totalct(double *E, double *V, int n, int m, int *seq, double *mu, double *sigma2)
{
    double e = 0, v = 0;
    for (int i = 0; i < m; i++) {
        int len = 0;
        while (len < n && seq[i * n + len] != 0) len++;
        for (int s = 0; s < len; s++) {
            int j = seq[i * n + s] - 1;
            e += (len - s) * mu[j];
            v += (double)(len - s) * (len - s) * sigma2[j];
        }
    }
    *E = e;
    *V = v;
    return 0;
}
int call_mix_pm_makespan_wrapper2(double *E, double *V, int n, int m, int *seq, double *Mu, double *Sigma2, double *P, int g)
{
    pm_makespan(E, V, n, m, seq, Mu, Sigma2, P, g);
    return 0;
}
int call_fs_makespan(double *E, double *V, int n, int m, int *seq, double *mu, double *sigma2)
{
    double *p = ones(n * m);
    fs_makespan(E, V, n, m, seq, mu, sigma2, p, 1, 1);
    free(p);
    return 0;
}
int call_mix_fs_makespan_wrapper2(double *E, double *V, int n, int m, int *seq, double *Mu, double *Sigma2, double *P, int g, int cU)
{
    fs_makespan(E, V, n, m, seq, Mu, Sigma2, P, g, cU);
    return 0;
}
int call_js_makespan2(double *E, double *V, int n, int m, int *jseq, int *mseq, double *mu, double *sigma2)
{
    double *p = ones(n * m);
    js_makespan(E, V, n, m, jseq, mseq, mu, sigma2, p, 1, 1);
    free(p);
    return 0;
}
int call_mix_js_makespan_wrapper2(double *E, double *V, int n, int m, int *jseq, int *mseq, double *Mu, double *Sigma2, double *P, int g, int cU)
{
    js_makespan(E, V, n, m, jseq, mseq, Mu, Sigma2, P, g, cU);
    return 0;
}

/* ---------------------------------------------------------------- simulation */
static unsigned long long rng;
static double uniform(void) /* splitmix64, in (0, 1) */
{
    unsigned long long z = (rng += 0x9E3779B97F4A7C15ULL);
    z = (z ^ (z >> 30)) * 0xBF58476D1CE4E5B9ULL;
    z = (z ^ (z >> 27)) * 0x94D049BB133111EBULL;
    z ^= z >> 31;
    return ((z >> 11) + 0.5) / 9007199254740992.0;
}
static double normal(void) { return sqrt(-2 * log(uniform())) * cos(2 * M_PI * uniform()); }
static double gamma_draw(double k) /* Marsaglia and Tsang, shape k, scale 1 */
{
    if (k < 1) return gamma_draw(k + 1) * pow(uniform(), 1 / k);
    double d = k - 1.0 / 3, c = 1 / sqrt(9 * d);
    for (;;) {
        double z = normal(), t = 1 + c * z;
        if (t <= 0) continue;
        t = t * t * t;
        double u = uniform();
        if (log(u) < 0.5 * z * z + d - d * t + d * log(t)) return d * t;
    }
}
/* one processing time of distribution code d; empirical ones from the rows (ID, Value,
   cumulative Probability) of tab whose ID is id */
static double draw(int d, double a, double b, double id, const double *tab, int l)
{
    double x, y, u, top = 0;
    switch (d) {
    case 1: return a + b * normal();
    case 2: return exp(a + b * normal());
    case 3: return a + (b - a) * uniform();
    case 4: return -a * log(uniform());
    case 5: return a * sqrt(-2 * log(uniform()));
    case 6: return a * pow(-log(uniform()), 1 / b);
    case 7: x = gamma_draw(a); y = gamma_draw(b); return x / (x + y);
    case 8: return b * gamma_draw(a);
    case 9:
        for (int r = 0; r < l; r++)
            if (tab[r * 3] == id && tab[r * 3 + 2] > top) top = tab[r * 3 + 2];
        u = uniform() * top;
        for (int r = 0; r < l; r++)
            if (tab[r * 3] == id && tab[r * 3 + 2] >= u) return tab[r * 3 + 1];
        return 0;
    }
    return 0;
}
static void draw_all(double *x, int count, const int *dist, const double *Arg1, const double *Arg2,
                     const double *id, const double *tab, int l)
{
    for (int i = 0; i < count; i++) x[i] = draw(dist[i], Arg1[i], Arg2[i], id[i], tab, l);
}
/* sample mean and unbiased sample variance of nRun values of measure(x) */
typedef double (*Measure)(const double *x, const void *ctx);
static void simulate(double *E, double *V, int nRun, int count, const int *dist, const double *Arg1,
                     const double *Arg2, const double *id, const double *tab, int l, Measure f, const void *ctx)
{
    double *x = malloc((count > 0 ? count : 1) * sizeof(double)), mean = 0, m2 = 0;
    rng = 20240601ULL;
    for (int r = 1; r <= nRun; r++) {
        draw_all(x, count, dist, Arg1, Arg2, id, tab, l);
        double y = f(x, ctx), delta = y - mean;
        mean += delta / r;
        m2 += delta * (y - mean);
    }
    free(x);
    *E = mean;
    *V = nRun > 1 ? m2 / (nRun - 1) : 0;
}

typedef struct { int kind, n, m; const int *seq, *jseq, *op; const double *weight, *due; } Ctx;
enum { TARDINESS, TARDY, MAXL };
static double sm_sample(const double *x, const void *p)
{
    const Ctx *c = p;
    double C = 0, y = c->kind == MAXL ? -INFINITY : 0;
    for (int k = 0; k < c->n; k++) {
        int j = c->seq[k] - 1;
        double w = c->weight ? c->weight[j] : 1;
        C += x[j];
        if (c->kind == MAXL) y = fmax(y, C - c->due[j]);
        else if (c->kind == TARDY) y += w * (C > c->due[j]);
        else y += w * fmax(C - c->due[j], 0);
    }
    return y;
}
static double pm_sample(const double *x, const void *p)
{
    const Ctx *c = p;
    double y = 0;
    for (int i = 0; i < c->m; i++) {
        double C = 0;
        for (int s = 0; s < c->n; s++)
            if (c->seq[i * c->n + s] != 0) C += x[c->seq[i * c->n + s] - 1];
        if (i == 0 || C > y) y = C;
    }
    return y;
}
static double fs_sample(const double *x, const void *p)
{
    const Ctx *c = p;
    double *R = malloc(c->n * sizeof(double)), y;
    for (int j = 0; j < c->m; j++)
        for (int k = 0; k < c->n; k++) {
            double start = j == 0 ? (k == 0 ? 0 : R[k - 1]) : (k == 0 ? R[k] : fmax(R[k], R[k - 1]));
            R[k] = start + x[j * c->n + c->seq[k] - 1];
        }
    y = R[c->n - 1];
    free(R);
    return y;
}
static double js_sample(const double *x, const void *p)
{
    const Ctx *c = p;
    double *job = malloc(c->n * sizeof(double)), *mach = malloc(c->m * sizeof(double)), y = -INFINITY;
    for (int i = 0; i < c->n; i++) job[i] = -INFINITY;
    for (int j = 0; j < c->m; j++) mach[j] = -INFINITY;
    for (int k = 0; c->op[2 * k] >= 0; k++) {
        int j = c->op[2 * k], i = c->op[2 * k + 1];
        double start = fmax(job[i], mach[j]);
        job[i] = mach[j] = (start == -INFINITY ? 0 : start) + x[j * c->n + i];
    }
    for (int i = 0; i < c->n; i++) y = fmax(y, job[i]);
    free(job);
    free(mach);
    return y == -INFINITY ? 0 : y;
}

int call_sim_totaltardiness_wrapper2(double *E, double *V, int n, int *seq, double *due, int nRun, int *dist, double *Arg1, double *Arg2, double *id, double *IdValProb, int l)
{
    Ctx c = { TARDINESS, n, 1, seq, NULL, NULL, NULL, due };
    simulate(E, V, nRun, n, dist, Arg1, Arg2, id, IdValProb, l, sm_sample, &c);
    return 0;
}
int call_sim_totaltardyjobs_wrapper2(double *E, double *V, int n, int *seq, double *due, int nRun, int *dist, double *Arg1, double *Arg2, double *id, double *IdValProb, int l)
{
    Ctx c = { TARDY, n, 1, seq, NULL, NULL, NULL, due };
    simulate(E, V, nRun, n, dist, Arg1, Arg2, id, IdValProb, l, sm_sample, &c);
    return 0;
}
int call_sim_maxl_wrapper2(double *E, double *V, int n, int *seq, double *due, int nRun, int *dist, double *Arg1, double *Arg2, double *id, double *IdValProb, int l)
{
    Ctx c = { MAXL, n, 1, seq, NULL, NULL, NULL, due };
    simulate(E, V, nRun, n, dist, Arg1, Arg2, id, IdValProb, l, sm_sample, &c);
    return 0;
}
int call_sim_totalweightedtardiness_wrapper2(double *E, double *V, int n, int *seq, double *weight, double *due, int nRun, int *dist, double *Arg1, double *Arg2, double *id, double *IdValProb, int l)
{
    Ctx c = { TARDINESS, n, 1, seq, NULL, NULL, weight, due };
    simulate(E, V, nRun, n, dist, Arg1, Arg2, id, IdValProb, l, sm_sample, &c);
    return 0;
}
int call_sim_totalweightedtardyjobs_wrapper2(double *E, double *V, int n, int *seq, double *weight, double *due, int nRun, int *dist, double *Arg1, double *Arg2, double *id, double *IdValProb, int l)
{
    Ctx c = { TARDY, n, 1, seq, NULL, NULL, weight, due };
    simulate(E, V, nRun, n, dist, Arg1, Arg2, id, IdValProb, l, sm_sample, &c);
    return 0;
}
int call_sim_pm_makespan_wrapper2(double *E, double *V, int n, int m, int *seq, int nRun, int *dist, double *Arg1, double *Arg2, double *id, double *IdValProb, int l)
{
    Ctx c = { 0, n, m, seq, NULL, NULL, NULL, NULL };
    simulate(E, V, nRun, n, dist, Arg1, Arg2, id, IdValProb, l, pm_sample, &c);
    return 0;
}
int call_sim_fs_makespan_wrapper2(double *E, double *V, int n, int m, int *seq, int nRun, int *dist, double *Arg1, double *Arg2, double *id, double *IdValProb, int l)
{
    Ctx c = { 0, n, m, seq, NULL, NULL, NULL, NULL };
    simulate(E, V, nRun, n * m, dist, Arg1, Arg2, id, IdValProb, l, fs_sample, &c);
    return 0;
}
int call_sim_js_makespan_wrapper2(double *E, double *V, int n, int m, int *jseq, int *mseq, int nRun, int *dist, double *Arg1, double *Arg2, double *id, double *IdValProb, int l)
{
    int *op = malloc((2 * n * m + 2) * sizeof(int)), q = js_order(n, m, jseq, mseq, op);
    if (q < 0) {
        *E = *V = -1;
    } else {
        op[2 * q] = -1; /* ends the order */
        Ctx c = { 0, n, m, NULL, jseq, op, NULL, NULL };
        simulate(E, V, nRun, n * m, dist, Arg1, Arg2, id, IdValProb, l, js_sample, &c);
    }
    free(op);
    return 0;
}
